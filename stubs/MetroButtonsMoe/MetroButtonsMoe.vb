' Stand-in for the MetroButtonsMoe control library, which can't be had here: only the members the project calls or its designer files set.
