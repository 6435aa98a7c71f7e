' Stand-in for the MenuDrive online-ordering API client: only the members the project calls or its designer files set.
