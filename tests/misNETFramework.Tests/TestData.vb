Imports System.IO
Imports mis.NET.Framework
Imports mis.NET.Framework.misFIM_KBC_TransfersTableAdapters
Imports Mono.Data.Sqlite

''' <summary>
''' A test's own database, made from the program's schema, and its own downloads folder. The
''' program finds them as it always does: its App.config names |DataDirectory|misFIM.accdb, and
''' the shell32 stand-in answers $XDG_DOWNLOAD_DIR.
''' </summary>
Public Class TestData
    Implements IDisposable

    Public Shared ReadOnly ConnectionString As String = System.Configuration.ConfigurationManager.ConnectionStrings("mis.NET.Framework.My.MySettings.misFIMConnectionString").ConnectionString
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public ReadOnly Downloads As String = Path.Combine(Folder, "Downloads")

    ''' <summary>
    ''' Connects to the display before any test uses the database, as the program does at its start:
    ''' under Mono a first X connection made after the SQLite work of other tests now and then fails.
    ''' </summary>
    Shared Sub New()
        Call New Form().Dispose()
    End Sub

    Public Sub New()
        Directory.CreateDirectory(Downloads)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Environment.SetEnvironmentVariable("XDG_DOWNLOAD_DIR", Downloads)
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "misFIM.accdb"))
            connection.Open()
            Using command As SqliteCommand = connection.CreateCommand()
                command.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tbl_COPFIM_TRNKBC_KBC.sql"))
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Stores a transaction through the program's table adapter.</summary>
    Public Sub Store(ByVal account As String, ByVal naam As String, Optional ByVal archived As Boolean = False)
        Call New tbl_COPFIM_TRNKBC_KBCTableAdapter().Insert(account, "Rubriek", naam, "EUR", 7, #1/2/2023#, "Omschrijving", #1/3/2023#, -12.5D, 100D, archived, 0D, 12.5D, "BE00 1111 2222 3333", "Tegenpartij", "KREDBEBB", Nothing, "+++090/9337/55493+++", "vrij")
    End Sub

    Public Function Stored() As misFIM_KBC_Transfers.tbl_COPFIM_TRNKBC_KBCDataTable
        Return New tbl_COPFIM_TRNKBC_KBCTableAdapter().GetData()
    End Function

    Public Function Download(ByVal name As String, ByVal ParamArray lines() As String) As String
        Dim file As String = Path.Combine(Downloads, name)
        System.IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    Public Shared Function Shown(ByVal form As KbcMain) As KbcMain
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Runs action, which opens a modal dialog, and hands that dialog to handle, which closes it.
    ''' </summary>
    Public Shared Sub WithDialog(ByVal action As Action, ByVal handle As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim handled As Form = Nothing
        Using timer As New Timer() With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(form) form.Modal)
                    If dialog Is Nothing Then Return
                    Try
                        If dialog Is handled Then Throw New InvalidOperationException("The dialog did not close.")
                        handled = dialog
                        handle(dialog)
                    Catch ex As Exception
                        failure = ex
                        dialog.Close()
                    End Try
                End Sub
            timer.Start()
            action()
        End Using
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>
    ''' Hands a key to a dialog as WinForms does when no control takes it, Escape or Enter (Mono's
    ''' SendKeys reaches no window under Xvfb without a window manager).
    ''' </summary>
    Public Shared Sub Press(ByVal dialog As Form, ByVal key As Keys)
        GetType(Form).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog, New Object() {key})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SqliteConnection.ClearAllPools()
        Directory.Delete(Folder, True)
    End Sub
End Class
