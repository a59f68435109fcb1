Imports System.Runtime.InteropServices

''' <summary>
''' Main window for KBC transfers: Load fills the grid's dataset from the database, lists the CSV
''' files in the user's Downloads folder, and binds a combo box of account numbers; the buttons then
''' import a chosen file or export the table to a text file.
''' </summary>
Public Class KbcMain
    ''' <summary>
    ''' OnDirectoryChange uses this delegate to pass a changed file's full path to AddFileToListBox;
    ''' Invoke calls it directly on whatever thread raised the watcher event.
    ''' </summary>
    Public Delegate Sub VerwerkString(ByVal value As String)
    Public transactions As List(Of Rekening)
    ''' <summary>
    ''' Filled at the end of Load with the distinct RekeningNummer values of the loaded rows and
    ''' bound as the combo box data source.
    ''' </summary>
    Public rekeningNummers As List(Of String)
    ''' <summary>
    ''' Created over the Downloads folder in Load with Changed routed to OnDirectoryChange; Load
    ''' sets EnableRaisingEvents to False, so no Changed events arrive until it is set True.
    ''' </summary>
    Public fileWatcher As System.IO.FileSystemWatcher
    ''' <summary>
    ''' Writes every row of the given table to a file picked by the user, one record per row, with
    ''' each field run through a chain of parse attempts that decides how it is written.
    ''' </summary>
    Public Function ExportData(ByVal tbl As misFIM_KBC_Transfers.tbl_COPFIM_TRNKBC_KBCDataTable)

        Dim SaveFileDialog1 As New SaveFileDialog

        ' default file extension 
        SaveFileDialog1.DefaultExt = "txt"

        ' provide file filter 
        SaveFileDialog1.Filter = "Text files (*.txt) | *.txt | All files | *.*"

        ' if the file dialog box is showing and OK button is pressed 
        ' save text to file 
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' One writer serves the whole export and is closed after the last row.
            Dim w As New FastWriter(SaveFileDialog1.FileName)
            For Each row As misFIM_KBC_Transfers.tbl_COPFIM_TRNKBC_KBCRow In tbl.Rows
                ' ItemArray returns the column values in the table's column order, so the output
                ' columns follow that order.
                Dim velden As Object() = row.ItemArray
                Dim veld As Object

                For i = 0 To velden.Length - 1
                    veld = velden(i)

                    ' A DBNull field writes nothing, but the separator below is still written, so
                    ' later fields keep their positions.
                    If Not IsDBNull(veld) Then
                        ' Booleans also pass IsNumeric: their text "True" or "False" fails all
                        ' three parses below, so they end in the last branch as -1 or 0.
                        If IsNumeric(veld) Then
                            Dim intValue As Integer
                            Dim decValue As Decimal

                            ' Integer text is tried first, so 42 is written as "42"; a fractional
                            ' value such as 12.5 fails here and is tried as a Decimal.
                            If Integer.TryParse(veld, intValue) Then
                                w.WriteFieldValue(CStr(intValue))
                            ElseIf Decimal.TryParse(veld, decValue) Then
                                ' CStr formats the decimal with the current culture's decimal
                                ' separator.
                                w.WriteFieldValue(CStr(decValue))
                            Else
                                ' Reached when a value passes IsNumeric but fails both culture
                                ' parses; dots become commas and the value is retried, then
                                ' written in the culture's currency format with two decimals.
                                Dim commaValue As String = Replace(veld, ".", ",")
                                Dim decValue2 As Decimal
                                If Decimal.TryParse(commaValue, decValue2) Then
                                    w.WriteFieldValue(decValue2.ToString("C2"))
                                Else
                                    If veld = True Then
                                        w.WriteFieldValue("-1")
                                    Else
                                        w.WriteFieldValue("0")
                                    End If
                                End If
                            End If
                        Else
                            ' Text, dates and other non-numeric values are written with CStr, so
                            ' dates follow the current culture's format.
                            w.WriteFieldValue(CStr(veld))
                        End If
                    End If
                    ' The separator follows every field, including the last, so each record ends
                    ' with a separator before WriteEndRecord.
                    w.WriteFieldSeperator()
                Next

                w.WriteEndRecord()

            Next
            w.Close()
        End If
        Return False
    End Function

    Public bs As New BindingSource

    Public lijst As Object

    ''' <summary>
    ''' Set in Load from getDownloadsFolder and joined with the selected list box entry in
    ''' BtnLoadData_Click to rebuild a full path.
    ''' </summary>
    Public downloadFolder As Object = ""
    ''' <summary>
    ''' Windows API call to the ShellFolder method.
    ''' </summary>
    ''' <remarks>This returns a pointer to a string path to a special folder.</remarks>
    Private Declare Function SHGetKnownFolderPath Lib "shell32.dll" (<MarshalAs(UnmanagedType.LPStruct)> ByVal rfid As Guid, ByVal dwFlags As UInt32, ByVal hToken As IntPtr, ByRef pszPath As IntPtr) As Integer
    Private odbcAdapter As System.Data.Odbc.OdbcDataAdapter
    Private table As New DataTable

    ''' <summary>
    ''' These attributes keep the property out of the designer's property grid and generated code,
    ''' so its only value is the one Load reads from the configuration.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public Property ConnectionString As String

    ''' <summary>
    ''' Order matters: the dataset must be filled before rekeningNummers is built from it, and
    ''' downloadFolder must be set before the listing and the watcher use it.
    ''' </summary>
    Private Sub KbcMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("mis.NET.Framework.My.MySettings.misFIMConnectionString")?.ConnectionString
        Dim ConnectionStringODBC As String = System.Configuration.ConfigurationManager.ConnectionStrings("mis.NET.Framework.My.MySettings.misFIMConnectionStringODBC")?.ConnectionString

        'je kunt twee tableadapters bevragen van dezelfde tabel.
        'maar dit houdt in dat je bij fill requests moet zorgen dat de tableadapters
        'synchroon blijven
        'Dit is de reden waarom je iedere keer moet doen alsof je het 
        'resultaat van de eerste request hebt ontvangen en dan checken of er 
        'een fout is opgetreden ipv de request te bekijken of ze succesvol is. 
        'Probleem is echter dat de eerste request nooit zal falen
        Me.Tbl_COPFIM_TRNKBC_KBCTableAdapter.Connection.ConnectionString = ConnectionString

        ' The grid's dataset is filled with the adapter's default query; later the combo box
        ' handler refills it with FillByRekeningNummer.
        Me.COPFIM_TRNKBC_KBCTableAdapter1.Connection.ConnectionString = ConnectionString
        Me.COPFIM_TRNKBC_KBCTableAdapter1.Fill(Me.DataSetMisFIIM1.tbl_COPFIM_TRNKBC_KBC)


        ' Empty string when the shell call fails or throws.
        downloadFolder = getDownloadsFolder()
        Dim specialFolder = downloadFolder + "\\" + "Bitdefender Safepay"

        If System.IO.Directory.Exists(specialFolder) Then
        End If

        ' GetFiles returns only files directly in the folder, not those in subfolders.
        Dim files() = IO.Directory.GetFiles(downloadFolder)

        For fileNr As Integer = 0 To files.Length - 1 Step 1
            AddFileToListBox(files(fileNr))
        Next

        ' Widths and heights are the form size minus the other panel and fixed margins;
        ' KbcMain_Resize repeats the grid part of this.
        DataGridView1.Width = Me.Width - SplitContainer1.Panel1.Width - 25
        DataGridView1.Height = Me.Height - 75
        ListBoxDownloads.Width = Me.Width - SplitContainer1.Panel2.Width - 25
        fileWatcher = New System.IO.FileSystemWatcher(downloadFolder)

        ' Changed is raised for writes, renames, attribute and size changes within the folder.
        Me.fileWatcher.NotifyFilter = (IO.NotifyFilters.LastWrite Or
                                               IO.NotifyFilters.FileName Or IO.NotifyFilters.DirectoryName Or
                                               IO.NotifyFilters.Attributes Or IO.NotifyFilters.Size)

        Me.fileWatcher.EnableRaisingEvents = False

        ' Only Changed is wired; Created, Deleted and Renamed have no handler.
        AddHandler fileWatcher.Changed, AddressOf OnDirectoryChange

        ' Distinct keeps each account number once, in the order it first appears in the loaded
        ' rows.
        Me.rekeningNummers = (From transaction As misFIM_KBC_Transfers.tbl_COPFIM_TRNKBC_KBCRow
                              In Me.DataSetMisFIIM1.tbl_COPFIM_TRNKBC_KBC
                              Select transaction.RekeningNummer).Distinct.ToList

        ' Binding the list gives the combo box its choices, so the SelectedIndexChanged handler
        ' can refill the grid for the chosen number.
        Me.cbRekeningNummers.DataSource = rekeningNummers

        ' Appends the current Windows account name to the window title.
        Me.Text += " " & System.Security.Principal.WindowsIdentity.GetCurrent.Name
    End Sub
    Private Sub OnDirectoryChange(ByVal sender As Object, ByVal e As System.IO.FileSystemEventArgs)

        Dim da As New VerwerkString(AddressOf AddFileToListBox)
        da.Invoke(e.FullPath)
    End Sub

    ''' <summary>
    ''' Splits the path on the directory separator and takes the text after the last dot of the file
    ''' name; for "C:\Downloads\a.b.csv" that is "csv", so "a.b.csv" is listed, while "x.CSV" is
    ''' skipped because the match is case-sensitive.
    ''' </summary>
    Private Sub AddFileToListBox(ByVal fullPathname As String)

        Dim splitstring() As String = fullPathname.Split({IO.Path.DirectorySeparatorChar}, StringSplitOptions.None)
        Dim extension = splitstring.Last.Split({"."}, StringSplitOptions.None).Last
        If extension = "csv" Then
            ' Only the bare file name is listed; BtnLoadData_Click rebuilds the path from
            ' downloadFolder.
            ListBoxDownloads.Items.Add(splitstring.Last)
        End If
    End Sub


    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox.ShowDialog()
    End Sub

    ''' <summary>
    ''' Keeps the grid sized to the form; the list box width is set only once, in Load.
    ''' </summary>
    Private Sub KbcMain_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        DataGridView1.Width = Me.Width - SplitContainer1.Panel1.Width - 25
        DataGridView1.Height = Me.Height - 75

    End Sub

    ''' <summary>
    ''' Asks the shell for the current user's Downloads folder (flags 0, null token) and returns it,
    ''' or an empty string on a nonzero HRESULT or an exception.
    ''' </summary>
    Public Function getDownloadsFolder() As String
        Dim pathString = ""
        Try

            ''' <summary>
            ''' A pointer to the string value of the path
            ''' </summary>
            ''' <remarks></remarks>
            Dim pPath As System.IntPtr

            ''' <summary>
            ''' The known folder's IDL
            ''' </summary>
            ''' <remarks>SHGetFolderPath isn't supported for known folder's that
            ''' don't have a legacy CSIDL, so we need the KnownFolderID.</remarks>
            Dim IDFolder = New System.Guid("{374DE290-123F-4565-9164-39C4925E467B}") 'Downloads folder

            'Make the API call
            Dim hr As Integer = SHGetKnownFolderPath(IDFolder, 0, IntPtr.Zero, pPath)

            'Check the result, anything other than 0 (Zero) is an error.
            If hr = 0 Then

                'SHGetKnownFolderPath doesn't return a string, it returns a pointer to an allocated memory location containing 
                '  a string. The VB string datatype is different to the string datatype used in C++. To convert the value in 
                '  pPath to a String type we use Marshal class to copy the value into our String (ptrToStringUni). The Marshal
                '  class copies the value, but it can't release the unmanaged memory pointed to by pPath, and that creates a
                '  memory leak. We need to explicitly free this memory by calling Marshal.FreeCoTaskMem.
                pathString = Marshal.PtrToStringUni(pPath)
                ' The string has already been copied into pathString, so the shell-allocated
                ' buffer can be freed.
                Marshal.FreeCoTaskMem(pPath)
            End If

        Catch ex As Exception

        End Try
        Return pathString
    End Function


    ''' <summary>
    ''' With nothing selected it returns without touching the database; otherwise it imports the
    ''' selected file and reports the outcome.
    ''' </summary>
    Private Sub BtnLoadData_Click(sender As Object, e As EventArgs) Handles btnLoadData.Click
        If ListBoxDownloads.SelectedItem Is Nothing Then Return
        Dim bestand = downloadFolder + "\\" + ListBoxDownloads.SelectedItem
        If (LoadData(bestand)) Then
            MsgBox("Data werd successvol opgeslagen")
        Else
            MsgBox("Data werd niet opgeslagen opgeslagen")
        End If

    End Sub

    ''' <summary>
    ''' BankKbcImportData.ImportFile does the import with the connection string read in Load; its
    ''' Boolean result decides which message the caller shows.
    ''' </summary>
    Private Function LoadData(filepath As String) As Boolean
        Return (BankKbcImportData.ImportFile(filepath, ConnectionString))
    End Function

    Private Sub onError(ByVal message As String)
        System.Windows.Forms.MessageBox.Show(message)
    End Sub

    ''' <summary>
    ''' Passes the date text through unchanged, so addLine3 inserts it as given and without quotes.
    ''' </summary>
    Private Function GetDatum(ByVal value As String)


        Return value


    End Function

    ''' <summary>
    ''' Turns a decimal comma into a dot and an empty field into "0", so "12,50" becomes "12.50" and
    ''' a numeric slot in the value list is never empty.
    ''' </summary>
    Private Function GetValuta(ByVal value As String)
        value = Replace(value, ",", ".")
        If value = "" Then
            Return "0"

        Else
            Return value
        End If

    End Function

    ''' <summary>
    ''' Strips double quotes so the caller's surrounding quotes stay balanced: ab"c becomes abc.
    ''' </summary>
    Private Function GetSpecialString(ByVal value As String)
        Dim withoutquotes = value.Replace(Chr(34), "")
        Return withoutquotes
    End Function

    Private Function GetSpecialString2(ByVal value As String)
        Dim withoutquotes = value.Replace(Chr(34), "")
        Return withoutquotes
    End Function

    ''' <summary>
    ''' Builds a "(...)" value list from the first 18 fields, matching the 18 columns named above:
    ''' field 5 is trimmed and unquoted, 6 goes through GetDatum, 9 to 12 through GetValuta without
    ''' quotes, 7 and 18 are stripped of quotes and then quoted, and the rest are trimmed and
    ''' quoted.
    ''' </summary>
    Private Function addLine3(velden As Object()) As Object
        Dim SQL As String = "insert into tbl_COPFIM_TRNKBC_KBC "
        Dim columns As String = "(RekeningNummer, Rubrieknaam, Naam, Munt, Afschriftnummer, Datum, Omschrijving, Valuta, Bedrag, Saldo, Credit, Debet, ""Rekening tegenpartij"" ,""Naam tegenpartij"", ""BIC code tegenpartij"", ""Adres tegenpartij"", ""gestructureerde mededeling"", ""vrije mededeling"")"
        Dim values As String = ""

        Dim iteration = 0
        For Each value As Object In velden

            iteration = iteration + 1

            ' Fields past the eighteenth are ignored.
            If iteration < 19 Then
                If iteration > 1 Then
                    values = values + " , "
                End If
                Select Case iteration
                    Case 5

                        values = values + Trim(value)

                    Case 6
                        values += GetDatum(value)

                    Case 7
                        values += """" + GetSpecialString2(value) + """"

                    Case 9
                        values += GetValuta(value)
                    Case 10
                        values += GetValuta(value)
                    Case 11
                        values += GetValuta(value)
                    Case 12
                        values += GetValuta(value)

                    Case 18
                        values += """" + GetSpecialString2(value) + """"

                    Case Else
                        values += """" + Trim(value) + """"


                End Select


            End If
        Next
        ' An empty value list yields an empty string instead of "()".
        If values = "" Or values = " ''" Or values = """""" Then
            Return ""
        Else
            Return "(" + values + ")"
        End If
    End Function

    ''' <summary>
    ''' Inserts one CSV record through a new table adapter, converting fields by index; it returns
    ''' Insert's result, or 0 after showing the error message.
    ''' </summary>
    Private Function addLine(velden As Object()) As Object

        Dim nr As Integer
        Dim adateItem As Date
        Dim aItem As Decimal
        Dim bItem As Decimal
        Dim aSaldo As Decimal
        Dim bSaldo As Decimal

        Dim da As New mis.NET.Framework.misFIM_KBC_TransfersTableAdapters.tbl_COPFIM_TRNKBC_KBCTableAdapter

        da.Connection.Open()
        Try

            ' A failed conversion of any of these fields jumps to the Catch, so no row is
            ' inserted.
            nr = velden(4)
            adateItem = Convert.ToDateTime(velden(7))
            aItem = Convert.ToDecimal(velden(8))
            bItem = Convert.ToDecimal(velden(9))
            Try
                aSaldo = Convert.ToDecimal(velden(10))

            Catch ex As Exception
                bSaldo = 0

            End Try

            ' A missing or unparseable field 11 is stored as 0.
            Try
                bSaldo = Convert.ToDecimal(velden(11))

            Catch ex As Exception
                bSaldo = 0

            End Try

            ' Arguments must stay in the adapter's Insert parameter order; the Credit column is
            ' always passed False.
            Return da.Insert(velden(0),
                      velden(1),
                      velden(2),
                      velden(3),
                      CInt(velden(4)),
                      Convert.ToDateTime(velden(5)),
                      velden(6),
                      Convert.ToDateTime(velden(7)),
                      Convert.ToDecimal(velden(8)),
                      Convert.ToDecimal(velden(9)),
                      False,
                      aSaldo,
                      bSaldo,
                      velden(12),
                      velden(13),
                      velden(14),
                      velden(15),
                      velden(16),
                      velden(17))
        Catch ex As Exception

            MsgBox(ex.Message)
            Return 0
        Finally
            ' The explicitly opened connection is closed on both the success and the failure path.
            da.Connection.Close()
        End Try

    End Function


    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click

        My.Forms.Settings.ShowDialog()
    End Sub

    Private Sub cbRekeningNummers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbRekeningNummers.SelectedIndexChanged
        Dim updatedBox As ComboBox = CType(sender, ComboBox)

        ' Refills the grid's table with only the rows of the selected account number.
        Me.COPFIM_TRNKBC_KBCTableAdapter1.FillByRekeningNummer(Me.DataSetMisFIIM1.tbl_COPFIM_TRNKBC_KBC, updatedBox.SelectedValue)

    End Sub

    Private Sub ExportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportToolStripMenuItem.Click

        ' GetData returns a fresh table from the other adapter, not the grid's filtered dataset.
        ExportData(Me.Tbl_COPFIM_TRNKBC_KBCTableAdapter.GetData())
    End Sub

    ''' <summary>
    ''' Rebuilds the download list from scratch, which also picks up files the watcher did not
    ''' report.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click

        Dim files() = IO.Directory.GetFiles(downloadFolder)
        ListBoxDownloads.Items.Clear()
        For fileNr As Integer = 0 To files.Length - 1 Step 1
            AddFileToListBox(files(fileNr))
        Next

    End Sub
End Class
