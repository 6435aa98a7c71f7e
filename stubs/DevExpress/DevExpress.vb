' Stand-in for DevExpress WinForms (XtraEditors, XtraNavBar, XtraCharts, XtraGrid, skins...), which can't be had here: only the members the project calls or its designer files set.
