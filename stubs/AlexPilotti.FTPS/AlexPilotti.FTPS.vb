' Stand-in for the AlexPilotti FTPS client (WIC file upload): only the members the project calls or its designer files set.
