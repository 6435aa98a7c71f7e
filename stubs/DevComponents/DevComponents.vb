' Stand-in for DevComponents DotNetBar, which can't be had here: only the members the project calls or its designer files set.
