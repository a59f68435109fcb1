Public NotInheritable Class AboutBox

    Private Sub AboutBox_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim ApplicationTitle As String = ApplicationInfo.GetApplicationTitle()
        ' The caption reads "About " followed by the application title.
        Me.Text = String.Format("About {0}", ApplicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = ApplicationInfo.GetProductName()
        Me.LabelVersion.Text = ApplicationInfo.GetVersion()
        Me.LabelCopyright.Text = ApplicationInfo.GetCopyRight()
        Me.LabelCompanyName.Text = ApplicationInfo.GetCompanyName()
        Me.TextBoxDescription.Text = ApplicationInfo.GetDescription()
    End Sub

    ''' <summary>
    ''' The designer also makes this button the CancelButton with DialogResult Cancel, so Escape
    ''' closes the dialog as well.
    ''' </summary>
    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
