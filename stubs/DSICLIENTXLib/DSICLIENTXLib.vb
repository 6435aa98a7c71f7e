' Stand-in for the Datacap/Mercury DSIClientX payment control (COM): only the members the project calls or its designer files set.
