' Edits a note in a text box and exposes three public flags to the code that shows it. The button
' handlers set Cancel and ExtraPressed. CloseWhenExtraPressed must be set beforehand for the extra
' button to close the form. Each resize gives OK and Cancel a common width, then lays out the text
' box and buttons from the form size.
Imports selvolio.net

Public Class fNotiz
    Public Cancel As Boolean
    Public ExtraPressed As Boolean
    Public CloseWhenExtraPressed As Boolean

    Private Sub fNotiz_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize


        Dim _Border As Integer = 3
        ' OK and Cancel both take the widest of the three widths. For example, OK 75, Cancel 80
        ' and a visible extra 100 make both 100, while a hidden extra with minimum 60 leaves both
        ' at 80.
        Dim _maxWidth As Integer = Math.Max(okBtn.Width, CancelBtn.Width)

        Dim _extraWidth As Integer = ExtraBtn.Width
        'wenn das erste mal kein ExtraBtn => breite verschwinden lassen
        If ExtraBtn.Visible = False Then
            ' A hidden extra button counts with its minimum width so it never widens OK and
            ' Cancel.
            _extraWidth = ExtraBtn.MinimumSize.Width
        End If

        'falls ExtraButton breiter ist => Modul.Breite ausgleichen
        If _maxWidth > _extraWidth Then
            okBtn.Width = _maxWidth
            CancelBtn.Width = _maxWidth
        Else
            okBtn.Width = _extraWidth
            CancelBtn.Width = _extraWidth
        End If

        Try
            With tbNotiz
                .Left = _Border
                .Top = _Border
                .Width = Me.Width - 22
            End With

            With okBtn
                ' Buttons chain right to left from the text box's right edge, each one border gap
                ' apart, so this order is required.
                .Left = tbNotiz.Width - .Width
                .Top = Me.Height - 45 - .Height
            End With

            With CancelBtn
                .Top = okBtn.Top
                .Left = okBtn.Left - .Width - _Border
            End With

            With ExtraBtn
                .Top = CancelBtn.Top
                .Left = CancelBtn.Left - .Width - _Border
            End With

            With tbNotiz
                .Height = Me.Height - 57 - okBtn.Height
            End With
        Catch ex As Exception

        End Try
            
    End Sub

    Private Sub okBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBtn.Click
        Cancel = False

        Me.Close()
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' Unchanged text shows no prompt. In a modal dialog the button's DialogResult still closes
        ' it, and Cancel is set to True.
        If tbNotiz.Modified = True Then
            ' Answering No closes the form with Cancel False, the same as OK.
            Select Case tools.msg(tools.DialogArt.YesNo, "Sollen die Änderungen am Text wirklich verworfen werden?")
                Case MsgBoxResult.Cancel

                Case MsgBoxResult.Yes
                    Cancel = True
                    Me.Close()
                Case MsgBoxResult.No
                    Cancel = False
                    Me.Close()
            End Select
        Else
            Cancel = True
        End If
    End Sub

    Private Sub ExtraBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraBtn.Click
        ExtraPressed = True
        ' Without this flag the form stays open and only ExtraPressed records the click.
        If CloseWhenExtraPressed = True Then
            Me.Close()
        End If
    End Sub
End Class
