Public Class Form1

    Private Sub Form1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged, Me.Load
        'Change the size of the picture box when the form is resized
        picRuller.Height = Me.Height - 60
        picRuller.Width = Me.Width - 112
        ' Setting these boxes fires their TextChanged handlers, so lblHidden's text follows the
        ' height.
        txtWidth.Text = CStr(picRuller.Width)
        txtHeight.Text = CStr(picRuller.Height)
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        'Give the user information on the program and its creator
        MsgBox("Ruler V 1.0" & vbNewLine & "by Mivevo" & vbNewLine & "http://www.mivevo.example", vbInformation, "About Ruler")
    End Sub

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        'Check the values put by the user
        Dim intError, intWidth, intHeight As Int32
        Dim intPass As Int16

        Try
            ' CInt throws on empty or non-numeric text, which the Catch reports.
            intError = CInt(txtWidth.Text)
            intError = CInt(txtHeight.Text)
        Catch ex As Exception
            MsgBox("You can only enter numbers.", vbInformation, "Error")
            Return
        End Try

        ' intError holds the height here, as it was parsed last.
        If intError < 0 Then
            MsgBox("The Height can't be Negative", vbInformation, "Error")
            Return
        End If

        intError = CInt(txtWidth.Text)
        If intError < 0 Then
            MsgBox("The Width can't be Negative", vbInformation, "Error")
            Return
        End If

        ' Adds back the offsets taken off in Form1_SizeChanged, so the typed value becomes the
        ' ruler size: 377 gives a form width of 489, and 489 - 112 is 377 again.
        intWidth = CInt(CDbl(txtWidth.Text) + 112)
        intHeight = CInt(CDbl(txtHeight.Text) + 60)

        'Change the size of the application
        While intPass <> 2
            ' intPass starts at 0, so this body runs exactly twice.
            intPass = intPass + 1S
            Me.Height = intHeight
            Me.Width = intWidth
        End While

    End Sub

    Private Sub txtWidth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWidth.TextChanged
        'Create a secret word
        If txtWidth.Text = "mivevo" Then
            lblHidden.Visible = True
        ElseIf txtWidth.Text = "quiet" Then
            lblHidden.Visible = False
        End If
    End Sub

    Private Sub txtHeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeight.TextChanged
        lblHidden.Text = txtHeight.Text
    End Sub

    Private Sub picRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picRed.Click
        'Change the background color of the application
        BackColor = Color.Red
    End Sub

    Private Sub picBlue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picBlue.Click
        'Change the background color of the application
        BackColor = Color.LightSeaGreen
    End Sub

    Private Sub picGris_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picGris.Click
        'Change the background color of the application
        BackColor = Color.Gainsboro
    End Sub

End Class
