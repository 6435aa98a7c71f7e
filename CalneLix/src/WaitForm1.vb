''' <summary>
''' The wait message that the SplashScreenManager of MainScreen and the list forms shows while a
''' panel loads.
''' </summary>
Public Class WaitForm1
    Sub New()
        InitializeComponent()
        Me.ProgressPanel1.AutoHeight = True
    End Sub

    Public Overrides Sub SetCaption(ByVal caption As String)
        MyBase.SetCaption(caption)
        Me.ProgressPanel1.Caption = caption
    End Sub

    Public Overrides Sub SetDescription(ByVal description As String)
        MyBase.SetDescription(description)
        Me.ProgressPanel1.Description = description
    End Sub
End Class
