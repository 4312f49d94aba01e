' Checks whether the data database SFData.mdb in the working directory needs structural changes
' from the structure database SFStruktur.mdb, and applies them on request. The form reads table
' names and per-table column counts from both files into paired list boxes, compares them by
' position, and sets three class-level flags that decide between "nothing to do", "update" and
' "update not possible". ButtonUpdate first copies missing tables one per pass, re-running the
' check after each, then rebuilds every table whose column count differs. ListBox4 serves as a log
' whose next index is tracked in the shared counter k.
Option Explicit On
Option Infer On
Imports System.Data.OleDb
Public Class UpdateDB
    ''' <summary>
    ''' Captured once when the form instance is created, so both database paths below stay fixed
    ''' even if the current directory changes later.
    ''' </summary>
    Dim Verzeichnis As String = System.Environment.CurrentDirectory
    Dim QuellDB As String = Verzeichnis & "\SFStruktur.mdb"
    Dim ZielDB As String = Verzeichnis & "\SFData.mdb"
    ' Diese Routine übernommen aus Internet und abgeändert für Access!
    ' ------------------------------------------------------------------------
    Public Function ReadAllMDBTables(ByVal sMDBFile As String, _
      Optional ByVal bSkipSystemTables As Boolean = True) As ArrayList

        ' Collects table names via the OLE DB schema collection; the class field i is set to the
        ' number of names added, and ButtonPrüfung reads that count right after each call.
        Dim alRet As New ArrayList() ' Return-Variable
        Dim cn As OleDbConnection = Nothing ' OLE DB Verbindung

        Dim table As DataTable  ' ADO.NET-Datenquelle
        Dim row As DataRow
        Try
            Dim sConnStr As String = _
                      "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sMDBFile
            ' Verbindung öffnen
            cn = New OleDbConnection(sConnStr)
            cn.Open()
            ' Schema-Tabelle lesen
            table = cn.GetSchema("Tables")

            ' Alle Datensätze lesen
            i = 0
            ' With the default bSkipSystemTables = True only rows typed exactly "TABLE" pass, so
            ' system tables and views are left out; passing False keeps every row.
            For Each row In table.Rows
                '========================================================================
                ' Routine hier abgeändert für Access-Files
                '========================================================================
                If Not bSkipSystemTables OrElse row("TABLE_TYPE") = "TABLE" Then
                    ' A table with this exact name is excluded even when it is a normal table, so
                    ' it never counts towards the table comparison.
                    If Not row("TABLE_NAME").ToString = "Einfügefehler" Then
                        alRet.Add(row("TABLE_NAME").ToString())
                        i = i + 1
                    End If
                End If

            Next

        Catch ex As Exception
            ' On any failure the message is shown and the names gathered so far are still
            ' returned, possibly an empty list, so callers never get Nothing.
            MsgBox("Fehler beim Ermitteln der Access-Tabellen!" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
        Finally
            ' cn stays Nothing if the constructor threw, hence the check before closing.
            If Not cn Is Nothing Then
                cn.Close()
            End If
        End Try

        Return alRet ' Ergebnis zurückgeben

    End Function
    Public Function ColumnsFromMDBTable(ByVal sMDBFile As String, ByVal sTable As String) As ArrayList
        ' Returns the column names of one table; callers only use the list's Count as that table's
        ' field count.
        Dim alRet As New ArrayList() ' Return-Variable

        Try
            Dim sConnStr As String = _
               "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sMDBFile
            Using cn As New OleDbConnection(sConnStr)
                cn.Open()
                ' Schema-Tabelle lesen
                Dim table As DataTable = cn.GetSchema("Columns")

                ' Alle Datensätze lesen
                Dim row As DataRow
                For Each row In table.Rows
                    ' The Columns schema holds columns of all tables, so rows are filtered by an
                    ' exact name match; an unknown table name yields an empty list and a count of
                    ' 0.
                    If row("TABLE_NAME") = sTable Then
                        alRet.Add(row("COLUMN_NAME"))
                    End If
                Next
            End Using

        Catch ex As Exception
            ' Errors are reported by message box and the list collected up to that point is
            ' returned.
            MsgBox("Fehler beim Ermitteln der Access-Tabellenfelder!" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
        End Try

        Return alRet ' Ergebnis zurückgeben
    End Function
    '================================================
    ' Kopiert eine Tabelle von einer Access-DB in die andere
    '
    ' Achtung! Ersetzt/überschreibt die Tabelle in der Ziel-DB
    '------------------------------------------------------------------
    Public Function CopyDBTable(ByVal SourceDBName As String, _
                                ByVal SourceTableName As String, _
                                ByVal TargetDBName As String, _
                                ByVal TargetTableName As String) As Boolean

        ' Connection-Object konstrieren
        Dim oleCon As OleDb.OleDbConnection = New OleDb.OleDbConnection()
        ' ConnectionString für MS-Access zuweisen
        oleCon.ConnectionString _
            = "Provider=Microsoft.Jet.OLEDB.4.0;" _
            & "Data Source=" & TargetDBName & ";"

        ' The connection goes to the target file, and the source file is addressed inside the SQL,
        ' so one statement creates and fills the new table. Returns False after showing any
        ' exception, True otherwise.
        Try
            oleCon.Open()

            '-----------------------------------------------
            ' Der entscheidende Teil für das Kopieren:

            ' Zu erst die Quell- und Zieltabelle in eine OLE-Command
            ' intergrerieren 
            Dim oleCmd As OleDb.OleDbCommand = New OleDb.OleDbCommand()
            oleCmd.Connection = oleCon
            ' Jet accepts a bracketed file path as an external database; e.g. copying table Kunden
            ' gives "SELECT * INTO Kunden FROM [C:\...\SFStruktur.mdb].[Kunden]". Names are
            ' concatenated as given.
            oleCmd.CommandText _
                = "SELECT * " _
                & "INTO " & TargetTableName & " " _
                & "FROM [" & SourceDBName & "].[" & SourceTableName & "]"

            ' Command absetzen
            oleCmd.ExecuteNonQuery()

            '---------------------------------------------------

        Catch ex As OleDb.OleDbException
            MessageBox.Show(ex.Message, "OleDbException", _
                      MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The Finally block still closes the connection before False is returned.
            Return False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Exception", _
                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        Finally
            oleCon.Close()
        End Try

        ' Connection schließen!!
        oleCon.Close()
        Return True
    End Function
    ''' <summary>
    ''' Shared counters: i is written by ReadAllMDBTables and reused as a loop variable in
    ''' ButtonUpdate; k is the index of the last ListBox4 log line, so each new entry is added as
    ''' Add(k) and then overwritten at index k.
    ''' </summary>
    Dim i, j, k, m As Integer
    ''' <summary>
    ''' Set when the two databases hold a different number of tables.
    ''' </summary>
    Dim UpdateNötigDB As Boolean = False
    ''' <summary>
    ''' Set when a target table has fewer columns than the same-position source table.
    ''' </summary>
    Dim UpdateNötigTab As Boolean = False
    ''' <summary>
    ''' Set when a target table has more columns than its source counterpart; this blocks the update
    ''' entirely.
    ''' </summary>
    Dim UpdateNichtMgl As Boolean = False
    '==================================================
    ' B U T T O N   P R Ü F U N G
    '==================================================
    Private Sub ButtonPrüfung_Click(sender As Object, e As EventArgs) Handles ButtonPrüfung.Click
        ' Runs automatically when the form is shown and again from ButtonUpdate. It fills
        ' ListBox1/ListBox11 from the target and ListBox2/ListBox21 from the source, then decides
        ' which flags to set and which button to offer.
        Dim sfTabText As String
        Dim sfFldList As ArrayList
        Dim DBTab As String
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True
        ListBox1.Items.Clear()
        ListBox11.Items.Clear()
        ListBox2.Items.Clear()
        ListBox21.Items.Clear()
        '--------------------------------------------------
        ' Anzahl Tabellen der Ziel-DB (SFData) ermitteln
        '--------------------------------------------------
        DBTab = ZielDB
        j = 0
        With ListBox1
            With .Items
                Dim table As ArrayList = ReadAllMDBTables(DBTab)
                If table.Count > 0 Then
                    For Each sfTabText In table


                        '-------------------------------------------------------------
                        ' Kann entfallen - nur zur Kontrolle, dass alle Tabellen gezählt wurden
                        '--------------------------------------------------------------
                        .Add(sfTabText)
                        ' j keeps ListBox11 aligned with ListBox1: the entry at index j is first
                        ' added as a placeholder and then replaced with that table's column count,
                        ' e.g. a table with 7 columns at position 3 puts 7 at ListBox11(3).
                        sfFldList = ColumnsFromMDBTable(DBTab, ListBox1.Items(j).ToString)
                        ListBox11.Items.Add(j)
                        ListBox11.Items(j) = sfFldList.Count
                        j = j + 1
                        ProgressBar1.PerformStep()
                    Next sfTabText
                End If
            End With
        End With
        ' i holds the count from the ReadAllMDBTables call above, not j.
        TextBoxTabSF.Text = i
        '------------------------------------------------
        ' Anzahl Tabellen in der Quell-DB (SFStruktur) ermitteln
        '-------------------------------------------------------
        DBTab = QuellDB
        j = 0
        With ListBox2
            With .Items
                Dim table2 As ArrayList = ReadAllMDBTables(DBTab)
                If table2.Count > 0 Then
                    For Each sfTabText In table2
                        '-------------------------------------------------------------
                        ' Kann entfallen - nur zur Kontrolle, dass alle Tabellen gezählt wurden
                        '--------------------------------------------------------------
                        .Add(sfTabText)
                        sfFldList = ColumnsFromMDBTable(DBTab, ListBox2.Items(j).ToString)
                        ListBox21.Items.Add(j)
                        ListBox21.Items(j) = sfFldList.Count
                        j = j + 1
                        ProgressBar1.PerformStep()
                    Next sfTabText
                End If
            End With
        End With
        TextBoxTabStruk.Text = i
        j = 0
        ' Reserves the next log index for the table-count verdict.
        k = k + 1
        '-------------------------------------------------------------
        ' Anzahl Tabellen prüfen - wenn sich die Anzahl Tabellen ändert
        ' --> Update notwendig
        '-------------------------------------------------------------
        If TextBoxTabSF.Text = TextBoxTabStruk.Text Then
            ' The counts are compared as their text in the two boxes, e.g. "12" against "12".
            Label7.Text = " ="
            Label7.ForeColor = Color.Lime
            With ListBox4
                With .Items
                    ' Add the new item to the end of the list
                    .Add(k)
                    ' Update an item in the list
                    .Item(k) = "*****  Tabellen sind identisch : O.K."
                End With
            End With
        Else
            With ListBox4
                With .Items
                    ' Add the new item to the end of the list
                    .Add(k)
                    ' Update an item in the list
                    .Item(k) = "*****  Tabellen sind nicht identisch : Update notwendig"
                    UpdateNötigDB = True
                End With
            End With
        End If
        i = 0
        '----------------------------------------
        'Wenn die Anzahl Tabellen identisch ist : 
        '   Anzahl Felder in den einzelnen Tabellen prüfen
        '------------------------------------------------------
        If UpdateNötigDB = False Then
            ' Tables are paired purely by list position, which relies on both schema reads
            ' returning names in the same order.
            For m = 0 To ListBox1.Items.Count - 1
                k = k + 1
                ListBox3.Items.Add(m)
                ' Example: ListBox11(m) = 5 and ListBox21(m) = 6 gives "<" and sets
                ' UpdateNötigTab; 6 against 5 gives ">" and sets UpdateNichtMgl.
                If ListBox11.Items(m) = ListBox21.Items(m) Then
                    ListBox3.Items(m) = "="
                    ProgressBar1.PerformStep()
                    ListBox4.Items.Add(k)
                    ListBox4.Items(k) = "*****  " + ListBox1.Items(m) + " identisch : O.K."
                ElseIf ListBox11.Items(m) < ListBox21.Items(m) Then
                    ListBox3.Items(m) = "<"
                    ProgressBar1.PerformStep()
                    ListBox4.Items.Add(k)
                    ListBox4.Items(k) = "*****  " + ListBox1.Items(m) + " nicht identisch : Update notwendig"
                    UpdateNötigTab = True
                ElseIf ListBox11.Items(m) > ListBox21.Items(m) Then
                    ListBox3.Items(m) = ">"
                    ProgressBar1.PerformStep()
                    ListBox4.Items.Add(k)
                    ListBox4.Items(k) = "*****  " + ListBox1.Items(m) + " nicht identisch : Update NICHT möglich!"
                    UpdateNichtMgl = True
                End If
            Next
        End If
        ' UpdateNichtMgl wins over the other flags, so one table with extra target columns blocks
        ' the whole update.
        If UpdateNötigDB = False And UpdateNötigTab = False And UpdateNichtMgl = False Then
            TextBoxErgebnis.Text = "O.K. - kein DB- Update notwendig."
            TextBoxErgebnis.ForeColor = Color.Lime
        ElseIf (UpdateNötigDB = True Or UpdateNötigTab = True) And UpdateNichtMgl = False Then
            TextBoxErgebnis.Text = "DB- Update notwendig."
        ElseIf UpdateNichtMgl = True Then
            TextBoxErgebnis.Text = "Kein DB- Update möglich - Bitte Hersteller kontaktieren."
        End If
        If UpdateNötigDB = False And UpdateNötigTab = False And UpdateNichtMgl = False Then
            k = k + 1
            ListBox4.Items.Add(k)
            ListBox4.Items(k) = "*****  Datenbankprüfung beendet. "
            k = k + 1

            ListBox4.Items.Add(k)
            ListBox4.Items(k) = "*****************************"
            ListBox4.SetSelected(k, True)


            MsgBox("Update nicht notwendig - Datenbank und Tabellen O.K.")
            ButtonEnde.BackColor = Color.Green
            ButtonEnde.ForeColor = Color.White
            ' The structure file is deleted once nothing needs changing.
            My.Computer.FileSystem.DeleteFile(QuellDB)


        Else
            If UpdateNichtMgl = False Then
                ' ButtonUpdate only becomes visible when an update is needed and possible.
                ButtonUpdate.Visible = True

            ElseIf UpdateNichtMgl = True Then
                MsgBox("Update nicht möglich - kontaktieren Sie bitte den Hersteller.")

            End If
        End If

        ' Hidden after every run, so ButtonUpdate has to make it visible again before calling
        ' PerformClick.
        ButtonPrüfung.Visible = False

    End Sub
    '================================================
    ' B U T T O N    U P D A T E 
    '-------------------------------------------------
    Private Sub ButtonUpdate_Click(sender As Object, e As EventArgs) Handles ButtonUpdate.Click
        ' Replaces the current last log line instead of adding one. Missing tables are handled
        ' first, one per call; afterwards tables with differing column counts are rebuilt.
        ListBox4.Items(k) = "*****  Update der Tabellen gestartet"
        ProgressBar2.Value = 0
        ProgressBar2.Visible = True
        '--------------------------------------------------
        'Falls Tabelle(n) in der SFStruktur neu dazugekommen sind 
        If UpdateNötigDB = True Then

            k = k + 1
            ListBox4.Items.Add(k)
            ' Finds the first position where the name lists differ or the target list ends; e.g.
            ' target [A, C] and source [A, B, C] stop at i = 1 and copy B.
            For i = 0 To ListBox2.Items.Count - 1
                ProgressBar2.PerformStep()
                ' Neue Tabelle(n) kopieren
                If i >= ListBox1.Items.Count OrElse ListBox1.Items(i) <> ListBox2.Items(i) Then
                    If Not CopyDBTable(QuellDB, ListBox2.Items(i), ZielDB, ListBox2.Items(i)) Then
                        Exit Sub
                    End If
                    k = k + 1
                    ListBox4.Items.Add(k)
                    ListBox4.Items(k) = "*****  Tabelle eingefügt : " + ListBox2.Items(i)

                    ' PerformClick only raises Click on a visible, enabled button, so the check
                    ' button is shown briefly to re-read both databases after the copy.
                    ButtonPrüfung.Visible = True
                    ButtonPrüfung.PerformClick()
                    ButtonPrüfung.Visible = False
                    ' The nested update call copies any further missing table and runs the rest of
                    ' the update before this call returns; the Exit Sub then keeps this call from
                    ' running that work a second time.
                    ButtonUpdate.PerformClick()

                    UpdateNötigDB = False
                    Exit Sub
                End If
            Next

        End If
        '-------------------------------------------------------------------------------------
        ButtonPrüfung.Visible = True
        ' Refreshes the four list boxes so the column counts below reflect the current target
        ' database.
        ButtonPrüfung.PerformClick()
        ButtonPrüfung.Visible = False
        '-----------------------------------------------------------------------------
        ' Falls Anzahl Felder in d den einzelnen Tabellen unterschiedlich : Update!!
        '-----------------------------------------------------------------------------
        ListBox3.Items.Clear()


        ' Rebuilds ListBox3 with one "=", "<" or ">" per target table; the merge loop below reads
        ' it by the same index.
        For m = 0 To ListBox1.Items.Count - 1
            ProgressBar2.PerformStep()
            k = k + 1
            ListBox3.Items.Add(m)
            If ListBox11.Items(m) = ListBox21.Items(m) Then
                ListBox3.Items(m) = "="
                ProgressBar2.PerformStep()
                ListBox4.Items.Add(k)
                ListBox4.Items(k) = "*****  " + ListBox1.Items(m) + " identisch : O.K."
            ElseIf ListBox11.Items(m) < ListBox21.Items(m) Then
                ListBox3.Items(m) = "<"
                ProgressBar2.PerformStep()
                ListBox4.Items.Add(k)
                ListBox4.Items(k) = "*****  " + ListBox1.Items(m) + " nicht identisch : Update notwendig"
                UpdateNötigTab = True
            ElseIf ListBox11.Items(m) > ListBox21.Items(m) Then
                ListBox3.Items(m) = ">"
                ProgressBar2.PerformStep()
                ListBox4.Items.Add(k)
                ListBox4.Items(k) = "*****  " + ListBox1.Items(m) + " nicht identisch : Update NICHT möglich!"
                UpdateNichtMgl = True
            End If

        Next


        '-------------------------------------------------------------
        ' Einfügen der neuen Datensätze mit Abgleich auf Feldebene
        '------------------------------------------------------------

        ' Connection-Object konstrieren
        Dim oleCon As OleDb.OleDbConnection = New OleDb.OleDbConnection()
        ' ConnectionString für MS-Access zuweisen
        oleCon.ConnectionString _
           = "Provider=Microsoft.Jet.OLEDB.4.0;" _
           & "Data Source=" & ZielDB & ";"

        ' Command-Objekt anlegen
        Dim oleCmd As OleDb.OleDbCommand = New OleDb.OleDbCommand()
        oleCmd.Connection = oleCon
        ' Every source table whose marker is not "=" is rebuilt in the target so that it takes the
        ' source's column layout while keeping the target's rows.
        For m = 0 To ListBox2.Items.Count - 1

            If ListBox3.Items(m) <> "=" Then
                k = k + 1
                ListBox4.Items.Add(k)
                ListBox4.Items(k) = "*****  Datenanpassung läuft "
                ProgressBar2.PerformStep()
                ' Kopie Tabelle TMP
                CopyDBTable(QuellDB, ListBox2.Items(m), ZielDB, ListBox2.Items(m) + "TMP")
                ProgressBar2.PerformStep()
                Try
                    ' Order matters: existing target rows are appended to TMP, the original table
                    ' is dropped, recreated from TMP by SELECT INTO, and then TMP is dropped.
                    oleCon.Open()

                    ' Datensätze einfügen
                    oleCmd.CommandText = " INSERT INTO " + ListBox2.Items(m) + "TMP " _
                                       & "SELECT * " _
                                       & "FROM [" + ListBox2.Items(m) + "];"

                    ProgressBar2.PerformStep()
                    oleCmd.ExecuteNonQuery()
                    ProgressBar2.PerformStep()

                    ' The original has to be gone before the next statement can create a table
                    ' with the same name.
                    oleCmd.CommandText = "DROP TABLE [" + ListBox2.Items(m) + "];"

                    ProgressBar2.PerformStep()
                    oleCmd.ExecuteNonQuery()
                    ProgressBar2.PerformStep()
                    ' The rebuilt table now has the source's columns and holds the appended target
                    ' rows.
                    oleCmd.CommandText = "SELECT * INTO " + ListBox2.Items(m) + "  FROM " + ListBox2.Items(m) + "TMP;"
                    ProgressBar2.PerformStep()
                    oleCmd.ExecuteNonQuery()
                    ProgressBar2.PerformStep()


                    ' Removing TMP means the next run of the check does not count it as an extra
                    ' table.
                    oleCmd.CommandText = "DROP TABLE [" + ListBox2.Items(m) + "TMP];"


                    ProgressBar2.PerformStep()
                    oleCmd.ExecuteNonQuery()
                    ProgressBar2.PerformStep()


                Catch ex As OleDb.OleDbException
                    MessageBox.Show(ex.Message, "OleDbException", _
                              MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' Any failure ends the update here: the remaining tables are not processed and
                    ' the closing log lines and file deletion are skipped.
                    Exit Sub
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Exception", _
                              MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                Finally
                    oleCmd.CommandText = "DROP TABLE [" + ListBox2.Items(m) + "];"

                    oleCon.Close()
                End Try
            End If

        Next
        ' Two final log lines are written and the last one is selected, which scrolls the log to
        ' its end.
        k = k + 1
        ListBox4.Items.Add(k)
        ListBox4.Items(k) = "*****  Datenanpassung beendet "
        k = k + 1


        ListBox4.Items.Add(k)
        ListBox4.Items(k) = "*****************************"
        ListBox4.SetSelected(k, True)
        ButtonEnde.ForeColor = Color.White
        ButtonEnde.BackColor = Color.Green
        ButtonUpdate.Visible = False
        MsgBox("Datenbank- Update beendet.")

        ' After a completed update the structure file is removed, as in the "no update needed"
        ' path.
        My.Computer.FileSystem.DeleteFile(QuellDB)

    End Sub
    Private Sub Update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Seeds the log with two header lines at indexes 0 and 1 and sets k = 1, so the first
        ' entry from ButtonPrüfung lands at index 2.
        ListBox4.Items.Add(0)
        ListBox4.Items(0) = "*****  PRÜFUNG DATENBANK  *****"
        ListBox4.Items.Add(1)
        ListBox4.Items(1) = "*****  Prüfung läuft  *****"
        k = 1


    End Sub


    '=================================================
    ' Routine ENDE 
    '--------------------------------------------------
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles ButtonEnde.Click
        ' Closing the form is the only action of the end button; it turns green once the check or
        ' update has finished.
        Me.Close()
    End Sub

    Private Sub Update_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Starts the check as soon as the form appears, while ButtonPrüfung is still visible so
        ' PerformClick raises Click.
        ButtonPrüfung.PerformClick()

    End Sub
End Class
