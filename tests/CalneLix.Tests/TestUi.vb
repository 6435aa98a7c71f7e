Imports System.Windows.Forms

''' <summary>What the test classes share to drive the program's forms.</summary>
Module TestUi
    ''' <summary>Lets the forms' events run while busy() holds (at most 30 s), then what a worker posted to this thread (a grid's rows).</summary>
    Sub WaitWhile(busy As Func(Of Boolean))
        Dim until = Date.Now.AddSeconds(30)
        Do While busy() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        For i = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub
End Module
