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

    ''' <summary>Runs act on a shown form of type T from a timer until act returns True, as a user answers a dialog.</summary>
    Sub Answer(Of T As Form)(act As Func(Of T, Boolean))
        Dim tm As New Timer With {.Interval = 200}
        AddHandler tm.Tick, Sub()
                                For Each frm In Application.OpenForms.OfType(Of T)().ToList()
                                    If frm.Visible AndAlso act(frm) Then
                                        tm.Stop()
                                        tm.Dispose()
                                        Exit For
                                    End If
                                Next
                            End Sub
        tm.Start()
    End Sub
End Module
