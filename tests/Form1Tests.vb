''' <summary>
''' Tests for Ruller's Form1 drive the real form through its controls and check the ruler picture
''' size, the size text boxes, the message boxes and the background colour. Message boxes are modal
''' and block the click that raised them. So BoxTitleAfterClick and the startup test start a timer
''' first, and its Tick runs inside the modal loop to read and close the open window. Four tests
''' create and show their own Form1 in a Using block, while the startup test runs the whole
''' application until its tick closes the form.
''' </summary>
Public Class Form1Tests

    ' Clicks the button and returns the title of the message box that it shows, closing the box;
    ' "" when no box shows. The box is modal, so a timer started before the click finds it.
    Private Shared Function BoxTitleAfterClick(button As Button) As String
        Dim title = ""
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       ' Any open form that is not Form1 is taken to be the
                                       ' message box, and the timer is stopped first so a later
                                       ' tick cannot read another window.
                                       If TypeOf box IsNot Global.Ruller.Form1 Then
                                           timer.Stop()
                                           title = box.Text
                                           box.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        button.PerformClick()
        ' Disposing the timer once PerformClick returns keeps a tick from outliving this call and
        ' closing a box that a later test raises.
        timer.Dispose()
        Return title
    End Function

    <Fact>
    Public Sub StartShowsTheRulerAtTheFormSizeLessItsOffsetsAndAResizeMovesIt()
        Dim ruler = Function(f As Global.Ruller.Form1) String.Join(" ", f.picRuller.Width, f.picRuller.Height, f.txtWidth.Text, f.txtHeight.Text, f.lblHidden.Text)
        Dim title = "", expected = "", started = "", resized = ""
        Dim timer As New Timer With {.Interval = 100}
        ' Run blocks in the application's message loop, so the checks happen in this tick. Closing
        ' the form ends Run, which lets the asserts below read the captured strings.
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim form = DirectCast(Application.OpenForms(0), Global.Ruller.Form1)
                                   title = form.Text
                                   ' The ruler and both text boxes follow the form size less 112
                                   ' in width and 60 in height, and the hidden label shows that
                                   ' height.
                                   expected = String.Join(" ", form.Width - 112, form.Height - 60, form.Width - 112, form.Height - 60, form.Height - 60)
                                   started = ruler(form)
                                   ' A 500 by 250 form gives 500 - 112 = 388 and 250 - 60 = 190,
                                   ' as the final assert expects.
                                   form.Size = New Size(500, 250)
                                   resized = ruler(form)
                                   form.Close()
                               End Sub
        timer.Start()
        Call New Global.Ruller.My.MyApplication().Run(New String() {})
        Assert.Equal("Ruler", title)
        Assert.Equal(expected, started)
        Assert.Equal("388 190 388 190 190", resized)
    End Sub

    <Fact>
    Public Sub SetSizeGivesTheRulerTheTypedSize()
        Using form As New Global.Ruller.Form1()
            form.Show()
            form.txtWidth.Text = "300"
            form.txtHeight.Text = "120"
            form.btnSet.PerformClick()
            Assert.Equal(New Size(300, 120), form.picRuller.Size)
        End Using
    End Sub

    <Fact>
    Public Sub SetSizeRefusesTextAndNegativeSizesWithAnErrorAndKeepsTheSize()
        Using form As New Global.Ruller.Form1()
            form.Show()
            Dim before = form.Size
            ' Each pair is width then height: a non-numeric width, a negative height and a
            ' negative width, and the form size must be unchanged after each error box.
            For Each typed In {({"abc", "120"}), ({"300", "-5"}), ({"-5", "120"})}
                form.txtWidth.Text = typed(0)
                form.txtHeight.Text = typed(1)
                Assert.Equal("Error", BoxTitleAfterClick(form.btnSet))
                Assert.Equal(before, form.Size)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsItsBox()
        Using form As New Global.Ruller.Form1()
            form.Show()
            Assert.Equal("About Ruler", BoxTitleAfterClick(form.btnAbout))
        End Using
    End Sub

    <Fact>
    Public Sub SecretWordShowsTheHiddenLabelAndQuietHidesIt()
        Using form As New Global.Ruller.Form1()
            form.Show()
            ' Setting Text raises TextChanged at once, so visibility is checked without any key
            ' press.
            form.txtWidth.Text = "mivevo"
            Assert.True(form.lblHidden.Visible)
            form.txtWidth.Text = "quiet"
            Assert.False(form.lblHidden.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EachSwatchSetsTheBackgroundToItsColour()
        ' OnClick is protected on Control, so reflection raises each swatch's Click as a user
        ' click would.
        Dim onClick = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        Using form As New Global.Ruller.Form1()
            form.Show()
            For Each swatch In {form.picRed, form.picBlue, form.picGris}
                onClick.Invoke(swatch, {EventArgs.Empty})
                Assert.Equal(swatch.BackColor, form.BackColor)
            Next
        End Using
    End Sub

End Class
