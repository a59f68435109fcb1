Imports System.IO
Imports mis.NET.Framework

Public Class MenuTests
    Implements IDisposable

    Private ReadOnly data As New TestData()

    <Fact>
    Public Sub AboutShowsTheAssemblyInformationAndClosesWithOkOrEscape()
        ' Kept outside the handler so its labels can be checked after the dialog has closed.
        Dim box As AboutBox = Nothing
        Using main As KbcMain = TestData.Shown(New KbcMain())
            TestData.WithDialog(AddressOf main.AboutToolStripMenuItem.PerformClick,
                                Sub(dialog)
                                    box = DirectCast(dialog, AboutBox)
                                    box.OKButton.PerformClick()
                                End Sub)
            Assert.Equal("About KBC Viewer", box.Text)
            Assert.Equal("Managment Information System - Financial Management - KBC", box.LabelProductName.Text)
            Assert.Equal("Version 1.0.0.0", box.LabelVersion.Text)
            Assert.Equal("Copyright © mis.NET 2026", box.LabelCopyright.Text)
            Assert.Equal("mis.NET", box.LabelCompanyName.Text)
            Assert.StartsWith("Imports KBC and Keytrade bank statements", box.TextBoxDescription.Text)
            Assert.NotNull(box.LogoPictureBox.Image)
            ' A second opening is closed with Escape, passed through ProcessDialogKey by
            ' TestData.Press, which shows that Escape also dismisses the box.
            TestData.WithDialog(AddressOf main.AboutToolStripMenuItem.PerformClick, Sub(dialog) TestData.Press(dialog, Keys.Escape))
        End Using
    End Sub

    <Fact>
    Public Sub OptionsShowsTheConnectionStringsInUse()
        Dim shown As Dictionary(Of String, String) = Nothing
        Using main As KbcMain = TestData.Shown(New KbcMain())
            TestData.WithDialog(AddressOf main.OptionsToolStripMenuItem.PerformClick,
                                Sub(dialog)
                                    ' Maps each setting name to its value column, the first
                                    ' subitem after the name.
                                    shown = DirectCast(dialog, Settings).ListViewSettings.Items.Cast(Of ListViewItem).ToDictionary(Function(item) item.Text, Function(item) item.SubItems(1).Text)
                                    TestData.Press(dialog, Keys.Escape)
                                End Sub)
            ' The form's ConnectionString must match what the Settings dialog lists.
            Assert.Equal(main.ConnectionString, shown("misFIMConnectionString"))
        End Using
        ' The ODBC value is read from the configuration under the setting's full qualified name.
        Assert.Equal(Configuration.ConfigurationManager.ConnectionStrings("mis.NET.Framework.My.MySettings.misFIMConnectionStringODBC").ConnectionString, shown("misFIMConnectionStringODBC"))
    End Sub

    <Fact>
    Public Sub ExportWritesEveryStoredRowToTheChosenFile()
        ' The first row is archived and the second is not. Both appear in the export, with their
        ' archived flags.
        data.Store("BE68 5390 0754 7034", "Eerste", archived:=True)
        data.Store("BE11 2222 3333 4444", "Tweede")
        ' No extension is given; the file is read back as export.txt.
        Dim file As String = Path.Combine(data.Folder, "export")
        Using main As KbcMain = TestData.Shown(New KbcMain())
            ' A name typed without extension is saved as a .txt file.
            TestData.WithDialog(AddressOf main.ExportToolStripMenuItem.PerformClick,
                                Sub(dialog)
                                    ' Mono's file dialog: the file name is its one editable ComboBox.
                                    dialog.Controls.OfType(Of ComboBox).Single(Function(box) box.GetType() Is GetType(ComboBox) AndAlso box.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                                    ' Enter accepts the file dialog, which starts the export.
                                    TestData.Press(dialog, Keys.Enter)
                                End Sub)
        End Using
        Dim lines As String() = System.IO.File.ReadAllLines(file & ".txt")
        Assert.Equal(2, lines.Length)
        ' Splitting on commas breaks each decimal-comma amount into two pieces, which shifts every
        ' later index by one for each amount.
        Dim fields As String() = lines(0).Split(","c)
        ' ID 1, then the account number, Rubriek, name, EUR and Afschriftnummer 7, as
        ' TestData.Store inserts them.
        Assert.Equal({"1", "BE68 5390 0754 7034", "Rubriek", "Eerste", "EUR", "7"}, fields.Take(6))
        ' Amounts have a decimal comma, as on a Belgian Windows: Bedrag -12,5 and Debet 12,5 take two pieces each.
        Assert.Equal({"-12", "5", "100", "-1"}, fields.Skip(9).Take(4))
        ' Fields 9–10 are Bedrag, 11 is Saldo, 12 is the archived flag, 13 is Credit and 14–15 are
        ' Debet, so field 19 is the address, stored as Nothing and written empty.
        Assert.Equal("", fields(19))
        ' An archived flag of True is written as -1, as in the first line, and False is written as
        ' 0.
        Assert.Equal("0", lines(1).Split(","c)(12))
        Assert.Equal("Tweede", lines(1).Split(","c)(3))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub
End Class
