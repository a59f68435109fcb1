' Imports semicolon-separated bank export files into the tbl_COPFIM_TRNKBC_KBC table through OLE
' DB. ImportFile reads the first line only to count its fields, then hands the same open reader to
' the KBC or Keytrade importer, so that line is never inserted. Each importer turns every later
' line into an SQL value list with AddLine, which formats the fields one by one through the
' quoting and number helpers. The importer collects all these lists before it opens the
' connection, then runs one insert per row and reports the outcome as a Boolean.
Imports System.Data.OleDb
Imports System.Globalization
Imports System.IO

Public Class BankKbcImportData
    Public Shared Function ImportFile(ByVal filepath As String, ByVal connectionstring As String)
        Dim returnvalue As Object

        Dim str As StreamReader
        Dim line As String
        str = New StreamReader(filepath)
        ' The first line only decides the format; the importers continue reading from the second
        ' line.
        line = str.ReadLine
        Dim splits() As String = Split(line, ";")

        ' A first line with any field count other than 18 or 7 matches no case, so nothing is
        ' imported and returnvalue is returned as Nothing.
        Select Case splits.Length
            Case 18
                'KBC
                returnvalue = ImportKbcFile(str, connectionstring)
            Case 7
                'Keytrade
                returnvalue = ImportKeytradeFile(str, connectionstring)
        End Select
        str.Close()

        Return returnvalue
    End Function

    ''' <summary>
    ''' All remaining lines are read before the connection is opened, so an error while reading
    ''' returns False before any row is inserted.
    ''' </summary>
    Public Shared Function ImportKbcFile(stream As StreamReader, connectionString As String)
        Dim SqlStatement As String
        Dim errorText As String = Nothing

        Dim allRowValues As New List(Of String)
        Dim line As String
        Try
            While Not stream.EndOfStream()
                line = stream.ReadLine
                Dim rowValues As String = AddLine(line.Split(";"))
                ' Lines that AddLine reduces to an empty result are dropped here; a blank line,
                ' for example, splits into one empty field, which gives "''" and then "".
                If rowValues IsNot Nothing And rowValues <> "" Then
                    allRowValues.Add(rowValues)
                End If
            End While
            stream.Close()
            'insert Row
            Dim insert As String
            Dim columns As String
            insert = "insert into tbl_COPFIM_TRNKBC_KBC "
            columns = "(RekeningNummer, Rubrieknaam, Naam, Munt, Afschriftnummer, Datum, Omschrijving, Valuta, Bedrag, Saldo, Credit, Debet, [Rekening tegenpartij],[Naam tegenpartij], [BIC code tegenpartij], [Adres tegenpartij], [gestructureerde mededeling], [vrije mededeling])"

            Using dbConnection = New OleDbConnection(connectionString)
                dbConnection.Open()
                For Each line In allRowValues
                    If line <> "" Then
                        SqlStatement = insert & columns & " VALUES " & line
                        Dim cmd As OleDbCommand = dbConnection.CreateCommand
                        cmd.CommandText = SqlStatement
                        ' A failing insert skips that row only, so the remaining rows are still
                        ' inserted, and the function then returns False.
                        Try
                            cmd.ExecuteNonQuery()
                        Catch ex As Exception
                            ' Only the last failure text is kept, and it serves only to decide the
                            ' return value.
                            errorText = ex.ToString
                        End Try
                    End If
                Next
                dbConnection.Close()
            End Using

        Catch ex As Exception
            Return False
        End Try

        ' True only when every row insert succeeded.
        Return errorText Is Nothing
    End Function

    Public Shared Function ImportKeytradeFile(stream As StreamReader, connectionString As String)
        Dim SqlStatement As String

        Dim allRowValues As New List(Of String)
        Dim line As String
        Try
            While Not stream.EndOfStream()
                line = stream.ReadLine
                Dim velden() As String = line.Split(";")
                ' A row of 7 fields (Extractnummer;Datum;Valuta;Omschrijving;Bedrag;Munt;Rekening) is
                ' put in the order of the 18 columns; the others get an empty value (0 for an amount).
                If velden.Length = 7 Then velden = {velden(6), "", "", velden(5), velden(0), velden(1), velden(3), velden(2), velden(4), "", "", "", "", "", "", "", "", ""}
                ' Lines that do not have exactly 7 fields reach AddLine unchanged.
                Dim rowValues As String = AddLine(velden)
                If rowValues <> "" Then
                    allRowValues.Add(rowValues)
                End If
            End While
            stream.Close()
            'insert Row
            Dim insert As String
            Dim columns As String
            insert = "insert into tbl_COPFIM_TRNKBC_KBC "
            columns = "(RekeningNummer, Rubrieknaam, Naam, Munt, Afschriftnummer, Datum, Omschrijving, Valuta, Bedrag, Saldo, Credit, Debet, [Rekening tegenpartij],[Naam tegenpartij], [BIC code tegenpartij], [Adres tegenpartij], [gestructureerde mededeling], [vrije mededeling])"

            Using dbConnection = New OleDbConnection(connectionString)
                dbConnection.Open()
                For Each line In allRowValues
                    If line <> "" Then
                        SqlStatement = insert & columns & " VALUES " & line
                        Dim cmd As OleDbCommand = dbConnection.CreateCommand
                        cmd.CommandText = SqlStatement
                        ' Unlike ImportKbcFile, the first failing insert leaves the loop and the
                        ' function returns False, while rows inserted before it stay in the table.
                        cmd.ExecuteNonQuery()
                    End If
                Next
                dbConnection.Close()
            End Using
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Builds one parenthesised SQL value list from at most 18 fields joined by " , "; any field
    ''' after the eighteenth is ignored. Each field becomes a quoted, escaped literal, or a bare
    ''' number where it parses as a decimal.
    ''' </summary>
    Private Shared Function AddLine(velden() As Object) As Object
        Dim insert As String
        Dim columns As String
        Dim returnValue As String
        insert = "insert into tbl_COPFIM_TRNKBC_KBC "
        columns = "(RekeningNummer, Rubrieknaam, Naam, Munt, Afschriftnummer, Datum, Omschrijving, Valuta, Bedrag, Saldo, Credit, Debet, ""Rekening tegenpartij"" ," & """Naam tegenpartij""" & ", ""BIC code tegenpartij""" & ", ""Adres tegenpartij""" & ", ""gestructureerde mededeling""" & ", ""vrije mededeling"")"
        returnValue = ""
        Dim counter As Integer = 0
        Dim quote As String = "'"
        For Each veld In velden
            counter = counter + 1
            If counter < 19 Then
                If counter > 1 Then
                    returnValue = returnValue & " , "
                End If
                Select Case counter
                    Case 1
                        ' A 16-character account number is split into groups of four, e.g.
                        ' 1234567890123456 becomes '1234 5678 9012 3456', without escaping.
                        If veld.ToString.Length = 16 Then
                            Dim part1, part2, part3, part4 As String
                            part1 = veld.ToString.Substring(0, 4)
                            part2 = veld.ToString.Substring(4, 4)
                            part3 = veld.ToString.Substring(8, 4)
                            part4 = veld.ToString.Substring(12, 4)
                            returnValue = returnValue & quote & part1 & " " & part2 & " " & part3 & " " & part4 & quote
                        Else
                            returnValue = returnValue & quote & EscapeQuotes(Trim(veld)) & quote
                        End If
                    ' The statement number stays unquoted when it parses as a decimal; otherwise
                    ' it is inserted as quoted text.
                    Case 5
                        returnValue = returnValue & GetNumber(Trim(veld))
                    Case 7
                        Dim tmp As String
                        ' Double quotes are removed and the text is cut to 255 characters before
                        ' escaping, so doubled single quotes can make the literal longer than 255
                        ' while the stored text is not.
                        tmp = GetSpecialString2(veld)
                        If tmp.Length <= 255 Then
                            returnValue = returnValue & quote & EscapeQuotes(GetSpecialString2(veld)) & quote
                        Else
                            returnValue = returnValue & quote & EscapeQuotes(Left(GetSpecialString2(veld), 255)) & quote
                        End If
                    ' Fields 9 to 12 (Bedrag, Saldo, Credit, Debet) accept a decimal comma, and a
                    ' blank amount becomes 0.
                    Case 9
                        returnValue = returnValue + GetValuta(veld)
                    Case 10
                        returnValue = returnValue + GetValuta(veld)
                    Case 11
                        returnValue = returnValue + GetValuta(veld)
                    Case 12
                        returnValue = returnValue + GetValuta(veld)
                    ' The last column loses its double quotes but, unlike the other text columns,
                    ' is not trimmed.
                    Case 18
                        returnValue = returnValue & quote & EscapeQuotes(GetSpecialString2(veld)) & quote
                    Case Else
                        returnValue = returnValue & quote & EscapeQuotes(Trim(veld)) & quote
                End Select
            End If
        Next
        ' A row with no fields, or with a single empty field, yields "" so that the callers skip
        ' it.
        If (returnValue = "" Or returnValue = "''" Or returnValue = """""") Then
            Return ""
        Else
            Return "(" & returnValue & ")"
        End If
    End Function

    Private Shared Function EscapeQuotes(ByVal value As String) As String
        ' Doubling single quotes keeps the value inside its SQL literal, e.g. it's becomes it''s.
        Return Replace(value, "'", "''")
    End Function

    Private Shared Function GetDatum(ByVal value As String) As Object
        Return value
    End Function

    Private Shared Function GetValuta(ByVal value As String) As Object
        Dim returnValue As String
        ' Example: -12,50 becomes -12.50, which GetNumber returns unquoted; a value that still
        ' fails to parse comes back as quoted text.
        returnValue = Replace(value, ",", ".")
        If value.Trim = "" Then
            returnValue = "0"
        End If
        Return GetNumber(returnValue)
    End Function

    Private Shared Function GetNumber(ByVal value As String) As String
        Dim number As Decimal
        ' Float style with the invariant culture accepts surrounding spaces, a leading sign, a dot
        ' as the decimal point and an exponent, but no thousands separator, so 1E3 is written as
        ' 1000 and 1.234.56 is quoted.
        If Decimal.TryParse(value.Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, number) Then
            Return number.ToString(CultureInfo.InvariantCulture)
        End If
        Return "'" & EscapeQuotes(value.Trim()) & "'"
    End Function

    Private Shared Function GetSpecialString(ByVal value As String) As Object
        Dim returnValue As String
        returnValue = value.Replace("""", "")
        Return returnValue
    End Function

    Private Shared Function GetSpecialString2(ByVal value As String) As Object
        Dim returnValue As String
        ' Removes every double quote character and leaves the rest, including any surrounding
        ' spaces, unchanged.
        returnValue = value.Replace("""", "")
        Return returnValue
    End Function
End Class
