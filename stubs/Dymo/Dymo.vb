' Stand-in for the Dymo label printer add-in (COM): only the members the project calls or its designer files set.
