' Stand-in for the PC-Charge payment client (PSCharge COM): only the members the project calls or its designer files set.
