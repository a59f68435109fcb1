Imports mis.NET.Framework

Public Class TransactionsTests
    Implements IDisposable

    Private ReadOnly data As New TestData()

    ''' <summary>
    ''' Three rows for two accounts: the first account has two rows, one of them archived.
    ''' </summary>
    Public Sub New()
        data.Store("BE68 5390 0754 7034", "Eerste")
        data.Store("BE68 5390 0754 7034", "Tweede", archived:=True)
        data.Store("BE11 2222 3333 4444", "Derde")
    End Sub

    Private Shared Function GridNames(ByVal main As KbcMain) As String()
        ' Reads each grid row's Naam cell through its column name.
        Return main.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells("NaamDataGridViewTextBoxColumn").Value)).ToArray()
    End Function

    <Fact>
    Public Sub StartListsEachAccountOnceAndShowsTheSelectedAccountsTransactions()
        Using main As KbcMain = TestData.Shown(New KbcMain())
            ' The first account has two rows but is listed once, and the accounts keep the order
            ' in which they were inserted.
            Assert.Equal({"BE68 5390 0754 7034", "BE11 2222 3333 4444"}, main.cbRekeningNummers.Items.Cast(Of String))
            Assert.Equal("BE68 5390 0754 7034", main.cbRekeningNummers.SelectedValue)
            ' The archived row "Tweede" is still shown.
            Assert.Equal({"Eerste", "Tweede"}, GridNames(main))
            Assert.Equal("KBC Viewer " & Security.Principal.WindowsIdentity.GetCurrent.Name, main.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAnAccountShowsOnlyItsTransactions()
        Using main As KbcMain = TestData.Shown(New KbcMain())
            ' Index 1 selects BE11 2222 3333 4444, so only its row, Derde, remains.
            main.cbRekeningNummers.SelectedIndex = 1
            Assert.Equal({"Derde"}, GridNames(main))
        End Using
    End Sub

    <Fact>
    Public Sub GetDataReturnsAllRowsWithTheirValues()
        Dim rows = data.Stored()
        Assert.Equal({"Eerste", "Tweede", "Derde"}, rows.Select(Function(row) row.Naam))
        Dim first = rows(0)
        Assert.Equal(#1/2/2023#, first.Datum)
        Assert.Equal(#1/3/2023#, first.Valuta)
        Assert.Equal(-12.5D, first.Bedrag)
        Assert.Equal(7, first.Afschriftnummer)
        ' The archived flag comes back as stored: False for the first row and True for the second.
        Assert.False(first.KBC_Archived)
        Assert.True(rows(1).KBC_Archived)
        ' Store passes Nothing for the address, so it is read back as a null column.
        Assert.True(first.IsAdres_tegenpartijNull())
        Assert.Equal("+++090/9337/55493+++", first.gestructureerde_mededeling)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub
End Class
