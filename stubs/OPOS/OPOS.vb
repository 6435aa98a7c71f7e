' Stand-in for the OPOS common control objects (OposScanner_CCO, OposScale_CCO, OPOSDRWLib COM): scanner, scale, cash drawer: only the members the project calls or its designer files set.
