<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
    Inherits Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ListViewSettings As System.Windows.Forms.ListView
    Friend WithEvents ColumnName As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnValue As System.Windows.Forms.ColumnHeader
    Friend WithEvents OKButton As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        ListViewSettings = New System.Windows.Forms.ListView()
        ColumnName = New System.Windows.Forms.ColumnHeader()
        ColumnValue = New System.Windows.Forms.ColumnHeader()
        OKButton = New System.Windows.Forms.Button()
        SuspendLayout()
        ' 
        ' ListViewSettings
        ' 
        ListViewSettings.Columns.AddRange(New ColumnHeader() {ColumnName, ColumnValue})
        ListViewSettings.Dock = DockStyle.Fill
        ListViewSettings.FullRowSelect = True
        ListViewSettings.Name = "ListViewSettings"
        ListViewSettings.Sorting = SortOrder.Ascending
        ListViewSettings.TabIndex = 0
        ListViewSettings.View = View.Details
        ' 
        ' ColumnName
        ' 
        ColumnName.Text = "Name"
        ColumnName.Width = 200
        ' 
        ' ColumnValue
        ' 
        ColumnValue.Text = "Value"
        ColumnValue.Width = 500
        ' 
        ' OKButton
        ' 
        OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        OKButton.Dock = DockStyle.Bottom
        OKButton.Name = "OKButton"
        OKButton.Size = New Size(100, 27)
        OKButton.TabIndex = 1
        OKButton.Text = "&OK"
        ' 
        ' Settings
        ' 
        AcceptButton = OKButton
        AutoScaleDimensions = New SizeF(8F, 16F)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        CancelButton = OKButton
        ClientSize = New Size(720, 200)
        Controls.Add(ListViewSettings)
        Controls.Add(OKButton)
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        Name = "Settings"
        Padding = New System.Windows.Forms.Padding(12, 11, 12, 11)
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        Text = "Settings"
        ResumeLayout(False)
    End Sub

End Class
