' Stand-in for the VeriFone pin-pad control (COM): only the members the project calls or its designer files set.
