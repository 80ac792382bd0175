''' <summary>
''' Tallies fore, cross and error passes for two sides, B and R, in up-down controls, and undoes the
''' latest tally on cancel. Each tally click records its picture box name on a shared stack, and
''' either cancel button pops it, so undos run in reverse click order across both sides.
''' </summary>
Public Class Form1
    Dim ActionStack As Stack(Of String)

    Public Sub New()
        InitializeComponent()
        ActionStack = New Stack(Of String)
    End Sub

    Private Sub Button_Click(sender As Object, e As EventArgs) Handles pbBCancel.Click, pbBPassCross.Click, pbBPassError.Click, pbBPassFore.Click, pbRCancel.Click, pbRPassCross.Click, pbRPassError.Click, pbRPassFore.Click
        Dim action As String
        ' The case labels match control names, so renaming a picture box silently stops its
        ' counting or undo.
        action = DirectCast(sender, PictureBox).Name
        Select Case action
            Case "pbBPassFore"
                Me.nupBFore.UpButton()
                ActionStack.Push(action)

            Case "pbBPassCross"
                Me.nupBCross.UpButton()
                ActionStack.Push(action)

            Case "pbBPassError"
                Me.nupBError.UpButton()
                ActionStack.Push(action)

            Case "pbRPassFore"
                Me.nupRFore.UpButton()
                ActionStack.Push(action)

            Case "pbRPassCross"
                Me.nupRCross.UpButton()
                ActionStack.Push(action)

            Case "pbRPassError"
                Me.nupRError.UpButton()
                ActionStack.Push(action)

            Case "pbRCancel", "pbBCancel"
                CancelCount()
        End Select

    End Sub

    Private Sub CancelCount()
        ' Cancelling with nothing recorded does nothing, so extra cancel clicks are harmless.
        If ActionStack.Count < 1 Then
            Exit Sub
        End If
        Dim lastAction As String
        lastAction = ActionStack.Pop
        ' Six clicks of pbBPassFore and then two cancels leave nupBFore four higher than before.
        Select Case lastAction
            Case "pbBPassFore"
                Me.nupBFore.DownButton()

            Case "pbBPassCross"
                Me.nupBCross.DownButton()

            Case "pbBPassError"
                Me.nupBError.DownButton()

            Case "pbRPassFore"
                Me.nupRFore.DownButton()

            Case "pbRPassCross"
                Me.nupRCross.DownButton()

            Case "pbRPassError"
                Me.nupRError.DownButton()

        End Select
    End Sub

End Class
