Imports System.Reflection
Imports Xunit

''' <summary>
''' The typed DataSet, its TableAdapters and the schema meet: every adapter's Fill runs against the
''' database the schema scripts make.
''' </summary>
<Collection("Database")>
Public Class DataLayerTests
    Private ReadOnly db As Database

    Public Sub New(db As Database)
        Me.db = db
    End Sub

    <Fact>
    Public Sub EveryTableAdapterFillsItsTableFromTheSchema()
        Dim ds As New CalneLix.POSDataSet
        Dim failures As New List(Of String)
        For Each t In GetType(CalneLix.POSDataSet).Assembly.GetTypes().Where(Function(x) x.Namespace = "CalneLix.POSDataSetTableAdapters" AndAlso x.Name.EndsWith("TableAdapter"))
            Dim fill = t.GetMethods().FirstOrDefault(Function(m) m.Name.StartsWith("Fill") AndAlso m.GetParameters().All(Function(p) GetType(DataTable).IsAssignableFrom(p.ParameterType) OrElse p.ParameterType Is GetType(String)))
            If fill Is Nothing Then Continue For
            Dim args = fill.GetParameters().Select(Function(p) If(p.ParameterType Is GetType(String), CObj("0"), ds.Tables.Cast(Of DataTable)().First(Function(d) d.GetType() Is p.ParameterType))).ToArray()
            Try
                fill.Invoke(Activator.CreateInstance(t), args)
            Catch ex As TargetInvocationException
                failures.Add(t.Name & "." & fill.Name & ": " & ex.InnerException.Message)
            End Try
        Next
        Assert.True(failures.Count = 0, String.Join(vbLf, failures))
    End Sub
End Class
