' Stand-in for edtFTPnet (EnterpriseDT.Net.Ftp) FTP client (update downloads): only the members the project calls or its designer files set.
