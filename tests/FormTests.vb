Imports System.Reflection
Imports Xunit

Public Class FormTests
    ''' <summary>
    ''' Pictures and Counters are parallel, so the picture at each index should raise the counter at
    ''' the same index: the three B entries come first, then the three R entries.
    ''' </summary>
    Private Shared ReadOnly Pictures As String() = {"pbBPassFore", "pbBPassCross", "pbBPassError", "pbRPassFore", "pbRPassCross", "pbRPassError"}
    Private Shared ReadOnly Counters As String() = {"nupBFore", "nupBCross", "nupBError", "nupRFore", "nupRCross", "nupRError"}

    ' A tap is a Click on the named picture box, raised as the control raises it.
    Private Shared Sub Tap(form As Form, name As String)
        ' OnClick is protected on Control, so it is invoked through reflection; Controls(name)
        ' looks only at the form's direct children.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Controls(name), {EventArgs.Empty})
    End Sub

    Private Shared Function Count(form As Form, name As String) As Decimal
        Return DirectCast(form.Controls(name), NumericUpDown).Value
    End Function

    <Fact>
    Public Sub TapRaisesTheMatchingCounterByOne()
        Using form As New Global.SoccerPassCounter.Form1()
            ' Picture i is tapped i + 1 times, so the counters should end at 1 to 6 and a picture
            ' wired to the wrong counter shows up.
            For i = 0 To Pictures.Length - 1
                For taps = 0 To i
                    Tap(form, Pictures(i))
                Next
            Next
            For i = 0 To Counters.Length - 1
                Assert.Equal(i + 1D, Count(form, Counters(i)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EitherCancelUndoesTheLatestCountOfEitherTeamNewestFirst()
        Using form As New Global.SoccerPassCounter.Form1()
            Tap(form, "pbBPassFore")
            Tap(form, "pbRPassError")
            ' The B cancel removes the R error tap because that tap is newest, so both teams share
            ' one undo history.
            Tap(form, "pbBCancel")
            Assert.Equal(1D, Count(form, "nupBFore"))
            Assert.Equal(0D, Count(form, "nupRError"))
            Tap(form, "pbRCancel")
            Assert.Equal(0D, Count(form, "nupBFore"))
        End Using
    End Sub

    <Fact>
    Public Sub CancelWithNothingCountedDoesNothing()
        Using form As New Global.SoccerPassCounter.Form1()
            ' Cancel with nothing counted must not throw, and the later tap shows counting still
            ' works.
            Tap(form, "pbRCancel")
            Tap(form, "pbBPassCross")
            Assert.Equal(1D, Count(form, "nupBCross"))
        End Using
    End Sub

    <Fact>
    Public Sub SupportScreenOpensWithThePitch()
        Using form As New Global.SoccerPassCounter.Form2()
            form.Show()
            Assert.Equal("지원 기능", form.Text)
            Assert.NotNull(DirectCast(form.Controls("PictureBox1"), PictureBox).Image)
        End Using
    End Sub
End Class
