Imports Xunit

Public Class StartTests
    ' The program's own application class, with its protected start step made callable.
    Private Class StartingApplication
        Inherits Global.SoccerPassCounter.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesForm1TheMainForm()
        Dim main As Form = New StartingApplication().CreateMainForm()
        Assert.IsType(Of Global.SoccerPassCounter.Form1)(main)
        Assert.Equal("2010 WorldCup Pass Counter", main.Text)
    End Sub
End Class
