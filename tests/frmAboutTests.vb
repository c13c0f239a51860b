Imports System.Reflection

''' <summary>
''' Tests for the about form, driving it through its named child controls and reading expected text
''' from the attributes of the form's own assembly.
''' </summary>
Public Class frmAboutTests

    <Fact>
    Public Sub ShowsTheAssemblyDetailsAndOkClosesIt()
        Dim app As Assembly = GetType(ADUserQuery.frmAbout).Assembly
        Dim about As New ADUserQuery.frmAbout()
        about.Show()

        Assert.Equal("About " & app.GetCustomAttribute(Of AssemblyTitleAttribute)().Title, about.Text)
        ' Controls(name) searches only the form's direct children, so each named control must sit
        ' directly on the form, not inside a panel.
        Assert.Equal(app.GetCustomAttribute(Of AssemblyProductAttribute)().Product, about.Controls("LabelProductName").Text)
        Assert.Equal("Version " & app.GetName().Version.ToString(), about.Controls("LabelVersion").Text)
        Assert.Equal(app.GetCustomAttribute(Of AssemblyCopyrightAttribute)().Copyright, about.Controls("LabelCopyright").Text)
        Assert.Equal(app.GetCustomAttribute(Of AssemblyDescriptionAttribute)().Description, about.Controls("TextBoxDescription").Text)
        ' Only the picture's image size is checked, not its content.
        Assert.Equal(New Drawing.Size(48, 48), CType(about.Controls("PictureBox1"), PictureBox).Image.Size)

        CType(about.Controls("OKButton"), Button).PerformClick()
        ' Clicking OK is expected to leave the form disposed, as closing a form opened with Show
        ' does.
        Assert.True(about.IsDisposed)
    End Sub

    <Theory>
    <InlineData("LabelCopyright", "Unable to open company website")>
    <InlineData("LabelSupport", "Unable to open support email")>
    Public Sub ALinkThatNothingCanOpenShowsItsOwnError(link As String, message As String)
        Dim shown As String = Nothing
        ' Using disposes both the form and the timer even if invoking the link throws.
        Using about As New ADUserQuery.frmAbout(), dismiss As New Timer()
            about.Show()
            ' The message box is modal: a timer in its loop reads it (Mono's MessageBoxForm) and closes it.
            AddHandler dismiss.Tick, Sub()
                                         For Each box As Form In Application.OpenForms
                                             ' Any open form with a private instance field
                                             ' msgbox_text is taken as the message box; its text
                                             ' is captured and closing it ends the modal loop.
                                             Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                             If text IsNot Nothing Then
                                                 shown = CStr(text.GetValue(box))
                                                 box.Close()
                                                 Exit For
                                             End If
                                         Next
                                     End Sub
            dismiss.Interval = 200
            dismiss.Start()

            Dim label As LinkLabel = CType(about.Controls(link), LinkLabel)
            ' OnLinkClicked is protected, so reflection calls it with the label's first link to
            ' raise LinkClicked as a click would.
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(label, {New LinkLabelLinkClickedEventArgs(label.Links(0))})
        End Using
        ' If no message box appeared, shown stays Nothing and the assert fails.
        Assert.Equal(message, shown)
    End Sub

End Class
