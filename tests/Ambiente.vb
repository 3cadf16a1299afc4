Imports Npgsql

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The host application of the tests: it records the messages and gives the answers queued.</summary>
Public Class AppTest
    Inherits CLE__APP
    Public ReadOnly Errori As New List(Of String)
    Public ReadOnly Info As New List(Of String)
    Public ReadOnly Domande As New List(Of String)
    ''' <summary>
    ''' Answers for both yes/no questions, taken first in, first out; once the queue is empty every
    ''' question gets Yes, so a test queues only the No answers it wants.
    ''' </summary>
    Public ReadOnly Risposte As New Queue(Of DialogResult)
    ''' <summary>
    ''' Returned for every InputBoxNew prompt, whatever its default or password flag.
    ''' </summary>
    Public strPassword As String = ""

    Public Overrides Sub MsgBoxErr(ByVal strMsg As String)
        Errori.Add(strMsg)
    End Sub
    Public Overrides Sub MsgBoxInfo(ByVal strMsg As String)
        Info.Add(strMsg)
    End Sub
    Public Overrides Function MsgBoxInfoYesNo_DefNo(ByVal strMsg As String) As DialogResult
        Domande.Add(strMsg)
        Return If(Risposte.Count > 0, Risposte.Dequeue(), DialogResult.Yes)
    End Function
    Public Overrides Function MsgBoxInfoYesNo_DefYes(ByVal strMsg As String) As DialogResult
        Domande.Add(strMsg)
        Return If(Risposte.Count > 0, Risposte.Dequeue(), DialogResult.Yes)
    End Function
    Public Overrides Function InputBoxNew(ByVal strPrompt As String, ByVal strDefault As String, ByVal bPassword As Boolean) As String
        Domande.Add(strPrompt)
        Return strPassword
    End Function
End Class

''' <summary>The test database (made from src/F24.sql) and the screens opened as the program does.</summary>
Public Module Ambiente
    Public Const DITTA As String = "TEST"
    ''' <summary>
    ''' Set once the database is built in this process, after which DatiBase only resets the data.
    ''' This module state and the single database are shared by every test class, so they need the
    ''' assembly attribute that runs tests one at a time.
    ''' </summary>
    Private bCreato As Boolean

    Private ReadOnly Property ConnessioneBase As String
        Get
            Return If(Environment.GetEnvironmentVariable("SYTAVAN_TEST_PG"), "Host=localhost;Port=5432;Username=sytavan;Password=sytavan")
        End Get
    End Property

    Public Sub Esegui(ByVal strSql As String)
        Using oDb As New CLD__BASE
            oDb.Esegui(strSql)
        End Using
    End Sub

    Public Function Valore(ByVal strSql As String) As Object
        Using oDb As New CLD__BASE
            Return oDb.Valore(strSql)
        End Using
    End Function

    ''' <summary>A new database with the schema, then the tests' own data.</summary>
    Private ReadOnly Property FileSettaggi As String
        Get
            ' Handed to CLE__MENU by ApriSchermo and deleted by DatiBase, so no test starts from
            ' settings saved by another.
            Return IO.Path.Combine(IO.Path.GetTempPath(), "sytavan_test_settings.txt")
        End Get
    End Property

    Public Sub DatiBase()
        ' Drops Idle handlers a previous test left waiting, so none of them acts on this test's
        ' dialogs.
        NessunaAttesa()
        IO.File.Delete(FileSettaggi)
        ' Expected texts such as "1.250,50" and "16/03/2026" rely on the Italian decimal comma,
        ' thousands dot and day/month/year order.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        If Not bCreato Then
            ' Clearing pooled connections and dropping WITH (FORCE), which ends other sessions,
            ' keeps an open connection from blocking the drop; both statements run on the postgres
            ' maintenance database.
            NpgsqlConnection.ClearAllPools()
            Using cn As New NpgsqlConnection(ConnessioneBase & ";Database=postgres")
                cn.Open()
                Using cmd As New NpgsqlCommand("DROP DATABASE IF EXISTS sytavan_test WITH (FORCE)", cn)
                    cmd.ExecuteNonQuery()
                End Using
                Using cmd As New NpgsqlCommand("CREATE DATABASE sytavan_test", cn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            ' Set before the schema script, so the script and later queries through CLD__BASE
            ' reach the new database.
            CLD__BASE.StringaConnessione = ConnessioneBase & ";Database=sytavan_test"
            Esegui(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "F24.sql")))
            bCreato = True
        End If
        ' TRUNCATE ... CASCADE also empties tables referencing these. The tests' expected values
        ' come from these rows: the company's ABI 3069 and CAB 1600 match bank account 1, account
        ' 2 has empty CIN fields, 501 is a customer (C) and 502 a supplier (F), and the numbering
        ' row starts at 0.
        Esegui("TRUNCATE tabanaz, tababi, tabcab, anagra, tabbanc, tabtrib, tabnuma, testf24, movf24, tablipe, ritpag, tabcomu CASCADE;" &
            "INSERT INTO tabanaz VALUES ('TEST', 'DITTA DI PROVA SPA', 'S', 'SIA01', '01234567897', '01234567897', 'VIA VERDI 2', '20100', 'MILANO', 'MI', 3069, 1600, 1);" &
            "INSERT INTO tababi VALUES (3069, 'BANCA UNO'), (2008, 'BANCA DUE');" &
            "INSERT INTO tabcab VALUES (3069, 1600, 'FILIALE A'), (2008, 5024, 'FILIALE B');" &
            "INSERT INTO tabbanc VALUES ('TEST', 1, 'CONTO UNO', 3069, 1600, '000000001234', 'X', 'IT60'), ('TEST', 2, 'CONTO SENZA CIN', 2008, 5024, '000000005678', '', '');" &
            "INSERT INTO anagra VALUES ('TEST', 501, 'C', 'CLIENTE UNO', 2008, 5024), ('TEST', 502, 'F', 'FORNITORE', 0, 0);" &
            "INSERT INTO tabtrib VALUES ('1001', 'RITENUTE', 2, 1), ('1040', 'RITENUTE AUTONOMI', 2, 1), ('6011', 'IVA NOVEMBRE', 2, 1), ('6033', 'IVA 3 TRIM', 2, 1), ('6099', 'IVA ANNUALE', 2, 1)," &
            " ('DM10', 'INPS', 3, 1), ('3802', 'ADD. REG.', 4, 1), ('3918', 'IMU', 5, 0), ('P001', 'INAIL', 6, 1), ('CM10', 'ALTRI', 6, 2);" &
            "INSERT INTO tabnuma VALUES ('TEST', 'F4', ' ', 0, 0);" &
            "INSERT INTO tabcomu VALUES ('F205', 'MILANO', 'MI', '20121');")
    End Sub

    ''' <summary>The F24 screen opened as Sub Main opens it, then shown (Load).</summary>
    Public Function ApriSchermo(Optional ByVal oCallParams As CLE__CLDP = Nothing) As FRMF4GEST
        Dim oApp As New AppTest With {.Ditta = DITTA}
        Dim oMenu As New CLE__MENU(oApp, FileSettaggi)
        Dim frm As New FRMF4GEST
        ' Show followed by DoEvents lets the Load handling run before the test reads the screen.
        Assert.True(frm.Init(oMenu, oCallParams, DITTA))
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>tlbNuovo with the year and month chosen in the dialog; returns the number proposed.</summary>
    Public Function Nuova(ByVal frm As FRMF4GEST, ByVal nAnno As Integer, ByVal nMese As Integer) As String
        Dim strProposto As String = Nothing
        ' Registered before the click because the dialog is modal: PerformClick returns only once
        ' it closes, so the dialog is filled in from Application.Idle, which its message loop
        ' raises.
        AlDialogo(Of FRMF4SEF4)(Sub(d)
                                     d.edAnno.Text = nAnno.ToString
                                     d.cbMese.SelectedValue = nMese.ToString
                                     ' Read after year and month are set and before OK, so it is
                                     ' the number proposed for that period.
                                     strProposto = d.edNum.Text
                                     d.cmdOK.PerformClick()
                                 End Sub)
        frm.tlbNuovo.PerformClick()
        Return strProposto
    End Function

    Public Function App(ByVal frm As FRM__CHIL) As AppTest
        Return CType(frm.oApp, AppTest)
    End Function

    Private ReadOnly lstAttese As New List(Of EventHandler)

    ''' <summary>When a dialog of type T is open, runs azione on it (once).</summary>
    Public Sub AlDialogo(Of T As Form)(ByVal azione As Action(Of T))
        Dim h As EventHandler = Nothing
        h = Sub(s, e)
                Dim frm As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                If frm Is Nothing Then Exit Sub
                ' Detached before azione runs, so a further Idle while azione pumps messages
                ' cannot run it twice; azione may itself register a nested AlDialogo.
                RemoveHandler Application.Idle, h
                lstAttese.Remove(h)
                azione(frm)
            End Sub
        lstAttese.Add(h)
        AddHandler Application.Idle, h
    End Sub

    ''' <summary>True when no dialog awaited by AlDialogo is left; the waits are dropped.</summary>
    Public Function NessunaAttesa() As Boolean
        ' False means at least one awaited dialog never appeared, as when New is refused before
        ' its dialog opens.
        Dim bVuota As Boolean = lstAttese.Count = 0
        For Each h In lstAttese
            RemoveHandler Application.Idle, h
        Next
        lstAttese.Clear()
        Return bVuota
    End Function
End Module

''' <summary>Typing in the editors as the user does: the text, then leaving the field (validation).</summary>
Public Module Tastiera
    Public Sub Digita(ByVal ed As NTSTextBox, ByVal strTesto As String)
        ' The tests expect the field's checks to have run when this returns; for example, an
        ' unknown tribute code is cleared with an error.
        ed.NTSTextDB = strTesto
    End Sub

    ''' <summary>A private field of the form.</summary>
    Public Function Campo(ByVal frm As Object, ByVal strNome As String) As Object
        ' GetField gives Nothing for an unknown name, so a misspelt one fails here with a
        ' NullReferenceException.
        Return frm.GetType.GetField(strNome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(frm)
    End Function
End Module

''' <summary>The desktop's opener replaced by a script that notes the file it is asked to open.</summary>
Public Module Apertura
    Private strNota As String

    Public Function FileAperto() As String
        If strNota Is Nothing Then
            Dim strDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "sytavan_test_bin")
            IO.Directory.CreateDirectory(strDir)
            strNota = IO.Path.Combine(strDir, "aperto.txt")
            Dim strScript As String = IO.Path.Combine(strDir, "xdg-open")
            ' printf '%s' writes the first argument without a trailing newline, so the note holds
            ' the bare path.
            IO.File.WriteAllText(strScript, "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > '" & strNota & "'" & vbLf)
            Process.Start("chmod", "+x " & strScript).WaitForExit()
            ' The folder goes first on this process's PATH, which child processes inherit, so
            ' starting xdg-open by name finds this script.
            Environment.SetEnvironmentVariable("PATH", strDir & ":" & Environment.GetEnvironmentVariable("PATH"))
        End If
        ' Deleted on each call so a note left by an earlier test is not read as this test's.
        IO.File.Delete(strNota)
        Return strNota
    End Function

    ''' <summary>The path that the opener got: it runs apart from the program, so this waits for it.</summary>
    Public Function PercorsoAperto(ByVal strNota As String) As String
        For i As Integer = 1 To 100
            ' Waits for a non-empty file, since the script may have created it without writing
            ' yet; after 100 tries of 100 ms, about ten seconds, ReadAllText throws if the file
            ' never appeared.
            If IO.File.Exists(strNota) AndAlso New IO.FileInfo(strNota).Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return IO.File.ReadAllText(strNota)
    End Function

    ''' <summary>The text of a PDF (pdftotext).</summary>
    Public Function TestoPdf(ByVal strFile As String) As String
        Dim psi As New ProcessStartInfo("pdftotext", "-layout """ & strFile & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(psi)
            ' Output is read to the end before WaitForExit, so a full pipe cannot block the child
            ' and hang the wait.
            Dim strTesto As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return strTesto
        End Using
    End Function
End Module
