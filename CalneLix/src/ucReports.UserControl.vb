Imports C1.Win.C1Ribbon

Partial Public Class ucReports
    Inherits UserControl

End Class
