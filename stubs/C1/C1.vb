' Stand-in for ComponentOne WinForms (C1.Win.*, C1.C1Report, C1.C1Excel), which can't be had here: only the members the project calls or its designer files set.
