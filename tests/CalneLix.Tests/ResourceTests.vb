Imports Xunit

''' <summary>Every form and user control of the program is made, as its caller makes it, with its resources and settings.</summary>
<Collection("Database")>
Public Class ResourceTests
    <Fact>
    Public Sub EveryFormAndControlIsCreatedWithItsResources()
        Dim failures As New List(Of String)
        For Each t In GetType(CalneLix.MainScreen).Assembly.GetTypes().Where(Function(x) (GetType(Form).IsAssignableFrom(x) OrElse GetType(UserControl).IsAssignableFrom(x)) AndAlso Not x.IsAbstract AndAlso x.GetConstructor(Type.EmptyTypes) IsNot Nothing)
            Try
                CType(Activator.CreateInstance(t), IDisposable).Dispose()
            Catch ex As Reflection.TargetInvocationException
                failures.Add(t.Name & ": " & ex.InnerException.Message)
            End Try
        Next
        Assert.True(failures.Count = 0, String.Join(vbLf, failures))
    End Sub
End Class
