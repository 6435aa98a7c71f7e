' Stand-in for the Ingenico RBA pin-pad control (COM): only the members the project calls or its designer files set.
