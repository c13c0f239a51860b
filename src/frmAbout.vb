Imports System.Reflection


Public NotInheritable Class frmAbout


    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim appTitle As String
        ' An empty Title falls back to the assembly name with any extension stripped, so the
        ' caption still names the program.
        If My.Application.Info.Title <> "" Then
            appTitle = My.Application.Info.Title
        Else
            appTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        Text = String.Format("About {0}", appTitle)

        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)

        LabelCopyright.Text = My.Application.Info.Copyright

        TextBoxDescription.Text = My.Application.Info.Description


    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click

        Me.Close()


    End Sub

    Private Sub LabelCopyright_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LabelCopyright.LinkClicked

        Try
            ' Process.Start passes the address to the default handler, and any exception it throws
            ' is caught below.
            System.Diagnostics.Process.Start("http://www.toolvendor.example/products/products.htm")

        Catch ex As Exception
            MessageBox.Show("Unable to open company website", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub LabelSupport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LabelSupport.LinkClicked

        Try
            ' The mail address carries a prefilled subject. A missing mail handler shows a message
            ' instead of raising the exception further.
            System.Diagnostics.Process.Start("mailto:support@toolvendor.example?subject=Support Request")
        Catch ex As Exception
            MessageBox.Show("Unable to open support email", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
