Imports mis.NET.Framework

Public Class DownloadsTests
    Implements IDisposable

    ''' <summary>
    ''' The 18 semicolon-separated KBC column names;
    ''' ImportFileWithAnotherHeaderStoresNothingAndFails shows that a file with another first line
    ''' stores nothing.
    ''' </summary>
    Private Const KbcHeader As String = "Rekeningnummer;Rubrieknaam;Naam;Munt;Afschriftnummer;Datum;Omschrijving;Valuta;Bedrag;Saldo;credit;debet;rekening tegenpartij;naam tegenpartij;BIC tegenpartij;adres tegenpartij;gestructureerde mededeling;vrije mededeling"
    ''' <summary>
    ''' Has 7 names, yet KeytradeRow writes 18 fields in the KBC order; ImportFileStoresKeytradeRows
    ''' shows that rows of either length are stored under this header.
    ''' </summary>
    Private Const KeytradeHeader As String = "Extractnummer;Datum;Valuta;Omschrijving;Bedrag;Munt;Rekening"
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own database and downloads
    ''' folder, which Dispose deletes.
    ''' </summary>
    Private ReadOnly data As New TestData()

    ''' <summary>
    ''' Builds the fields in KbcHeader's order: an account number without spaces, day-first dates
    ''' and decimal-comma amounts, with bedrag put both in Bedrag and debet and credit left empty.
    ''' For example, "-12,50" is stored as Bedrag -12.5 and Credit 0.
    ''' </summary>
    Private Shared Function KbcRow(ByVal naam As String, Optional ByVal omschrijving As String = "Betaling", Optional ByVal bedrag As String = "-12,50") As String
        Return "BE68539007547034;Zichtrekening;" & naam & ";EUR;2023001;15/01/2023;" & omschrijving & ";15/01/2023;" & bedrag & ";1234,56;;" & bedrag & ";BE11222233334444;Winkel;KREDBEBB;Straat 1;+++090/9337/55493+++;""vrij"""
    End Function

    ''' <summary>
    ''' Eighteen fields with the Keytrade values in the KBC positions; the account number and
    ''' amounts come back as BE55 6666 7777 8888, -1000.5 and 8999.5.
    ''' </summary>
    Private Shared Function KeytradeRow(ByVal naam As String) As String
        Return "BE55666677778888;Beleggingsrekening;" & naam & ";EUR;12;10/01/2024;Aankoop aandelen;10/01/2024;-1000,50;8999,50;0;-1000,50;;;;;;order 1"
    End Function

    <Fact>
    Public Sub StartListsTheCsvFilesByNameAndRefreshAddsNewOnes()
        data.Download("kbc.csv", KbcHeader)
        ' Not a .csv file, so it must not appear in the list.
        data.Download("notes.txt", "x")
        Using main As KbcMain = TestData.Shown(New KbcMain())
            ' The list holds bare file names, not full paths.
            Assert.Equal({"kbc.csv"}, main.ListBoxDownloads.Items.Cast(Of String))
            data.Download("keytrade.csv", KeytradeHeader)
            main.btnRefresh.PerformClick()
            ' Sorted first, because the test does not rely on the order in which the refreshed
            ' list shows the files.
            Assert.Equal({"kbc.csv", "keytrade.csv"}, main.ListBoxDownloads.Items.Cast(Of String).OrderBy(Function(name) name))
        End Using
    End Sub

    <Fact>
    Public Sub LoadDataStoresEachKbcRowAndReportsSuccess()
        Dim longText As String = New String("x"c, 300)
        ' The name's apostrophe and the description's quotes test text handling. The empty line
        ' between the rows is skipped, since only two rows are stored. The second row has a
        ' 300-character description and an empty amount.
        data.Download("kbc.csv", KbcHeader, KbcRow("O'Neill", """Zegt ""hallo"""), "", KbcRow("Lang", longText, bedrag:=""))
        Dim message As String = Nothing
        Using main As KbcMain = TestData.Shown(New KbcMain())
            main.ListBoxDownloads.SelectedItem = "kbc.csv"
            ' Mono's message box keeps its text in the field msgbox_text.
            TestData.WithDialog(AddressOf main.btnLoadData.PerformClick,
                                Sub(box)
                                    message = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                    box.Close()
                                End Sub)
        End Using
        ' The test compares the program's message text exactly as the program spells it.
        Assert.Equal("Data werd successvol opgeslagen", message)
        Dim rows = data.Stored()
        Assert.Equal(2, rows.Count)
        ' The stored account number is grouped in fours, so BE68539007547034 becomes "BE68 5390
        ' 0754 7034".
        Assert.Equal("BE68 5390 0754 7034", rows(0).RekeningNummer)
        Assert.Equal("O'Neill", rows(0).Naam)
        ' 15/01/2023 is read day first, giving 15 January.
        Assert.Equal(#1/15/2023#, rows(0).Datum)
        Assert.Equal("Zegt hallo", rows(0).Omschrijving)
        Assert.Equal(-12.5D, rows(0).Bedrag)
        Assert.Equal(1234.56D, rows(0).Saldo)
        ' The empty credit field is stored as 0.
        Assert.Equal(0D, rows(0).Credit)
        Assert.Equal(2023001, rows(0).Afschriftnummer)
        ' The surrounding quotes of "vrij" are removed.
        Assert.Equal("vrij", rows(0).vrije_mededeling)
        ' Only the first 255 of the 300 characters are kept.
        Assert.Equal(longText.Substring(0, 255), rows(1).Omschrijving)
        ' The empty Bedrag field is stored as 0.
        Assert.Equal(0D, rows(1).Bedrag)
    End Sub

    <Fact>
    Public Sub ImportFileStoresKeytradeRows()
        Dim file As String = data.Download("keytrade.csv", KeytradeHeader, KeytradeRow("Eerste"), KeytradeRow("Tweede"))
        Assert.True(BankKbcImportData.ImportFile(file, TestData.ConnectionString))
        Dim rows = data.Stored()
        Assert.Equal({"Eerste", "Tweede"}, rows.Select(Function(row) row.Naam))
        Assert.Equal("BE55 6666 7777 8888", rows(0).RekeningNummer)
        Assert.Equal(-1000.5D, rows(0).Bedrag)
        Assert.Equal(8999.5D, rows(0).Saldo)
        ' A row with the header's 7 fields.
        file = data.Download("extract.csv", KeytradeHeader, "13;11/01/2024;11/01/2024;Dividend;250,25;USD;BE55666677778888")
        Assert.True(BankKbcImportData.ImportFile(file, TestData.ConnectionString))
        ' Last() is used because the rows from the first file are still in the table.
        Dim extract = data.Stored().Last()
        ' In a 7-field row, Rekening, Munt and Omschrijving come from their own columns, and
        ' Extractnummer 13 becomes Afschriftnummer.
        Assert.Equal({"BE55 6666 7777 8888", "USD", "Dividend"}, {extract.RekeningNummer, extract.Munt, extract.Omschrijving})
        Assert.Equal(13, extract.Afschriftnummer)
        Assert.Equal(250.25D, extract.Bedrag)
    End Sub

    <Fact>
    Public Sub ImportFileWithAnotherHeaderStoresNothingAndFails()
        ' The header differs, so the KBC row below it is not stored and the call returns False.
        Dim file As String = data.Download("other.csv", "Datum;Bedrag;Omschrijving", KbcRow("Eerste"))
        Assert.False(CBool(BankKbcImportData.ImportFile(file, TestData.ConnectionString)))
        Assert.Empty(data.Stored())
    End Sub

    <Fact>
    Public Sub KbcImportStoresTheOtherRowsWhenAnInsertFailsAndReportsFailure()
        ' The two-field row "te;kort" fails to insert. The KBC import goes on to the third row and
        ' still reports failure.
        Dim file As String = data.Download("kbc.csv", KbcHeader, KbcRow("Eerste"), "te;kort", KbcRow("Derde"))
        Assert.False(BankKbcImportData.ImportFile(file, TestData.ConnectionString))
        Assert.Equal({"Eerste", "Derde"}, data.Stored().Select(Function(row) row.Naam))
    End Sub

    <Fact>
    Public Sub KeytradeImportStopsAtAFailingInsertAndKeepsTheRowsBefore()
        ' Unlike the KBC import, the Keytrade import stops at the failing row: the third row is
        ' never stored, while the first one stays.
        Dim file As String = data.Download("keytrade.csv", KeytradeHeader, KeytradeRow("Eerste"), "te;kort", KeytradeRow("Derde"))
        Assert.False(BankKbcImportData.ImportFile(file, TestData.ConnectionString))
        Assert.Equal({"Eerste"}, data.Stored().Select(Function(row) row.Naam))
    End Sub

    <Fact>
    Public Sub KbcImportStoresMoreThan51Rows()
        ' The header plus 52 rows, one more than 51.
        Dim file As String = data.Download("kbc.csv", {KbcHeader}.Concat(Enumerable.Range(1, 52).Select(Function(i) KbcRow("Rij " & i))).ToArray())
        Assert.True(BankKbcImportData.ImportFile(file, TestData.ConnectionString))
        Assert.Equal(52, data.Stored().Count)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub
End Class
