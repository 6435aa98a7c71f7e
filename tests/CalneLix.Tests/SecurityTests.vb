Imports CalneLix.tallebex
Imports Xunit

<Collection("Database")>
Public Class SecurityTests
    Private ReadOnly db As Database

    Public Sub New(db As Database)
        Me.db = db
    End Sub

    <Fact>
    Public Sub ManagerPasswordPassesTheSecurityCheckAndAWrongOneFails()
        Dim message As String = Nothing
        Assert.True(dbConnection.CheckSecurity(26, "1234", True, message, "1"), message)
        Assert.False(dbConnection.CheckSecurity(26, "4321", True, message, "1"))
        Assert.Equal("Invalid password", message)
    End Sub

    <Fact>
    Public Sub ALevelWithoutTheFormTickedIsRefused()
        Dim message As String = Nothing
        db.Scalar("UPDATE SecurityLevels SET SecurityLevelOne = 0 WHERE IDForm = 4")
        Try
            Assert.False(dbConnection.CheckSecurity(4, "1234", True, message, "1"))
        Finally
            db.Scalar("UPDATE SecurityLevels SET SecurityLevelOne = 1 WHERE IDForm = 4")
        End Try
    End Sub
End Class
