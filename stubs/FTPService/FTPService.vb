' Stand-in for the FTPService FtpClient (D&H item list download): only the members the project calls or its designer files set.
