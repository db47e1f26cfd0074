Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

' The screen shares module-level state, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the screen as the program does: a fresh database and settings file in the tests'
''' folder (where the program reads INI\初期設定.xml), the globals as a new process holds them,
''' and the form shown. Each modal dialog that opens takes the next queued answer and is listed in
''' Seen (a message box by its text, any other form by its type name).
''' </summary>
Public NotInheritable Class Screen
    Implements IDisposable

    Public Shared ReadOnly Folder As String = Application.StartupPath
    Public Shared ReadOnly DbFile As String = IO.Path.Combine(Folder, "test.db")
    Public Shared ReadOnly LogFolder As String = IO.Path.Combine(Folder, "LOG")
    ' The month that the screen opens with, as yyyyMM.
    Public Shared ReadOnly LastMonth As Integer = CInt(Format(Now.AddMonths(-1), "yyyyMM"))

    ' Company 1 closes at month end. Staff 1 (store 2) and 2 (store 1, password 1234) have a live
    ' monthly record for last month, staff 3 none. Staff 1 has planned days 1 to 3 of shift A
    ' (9:00-18:00, 8 hours); on day 1 worked as planned, on day 2 from 8:30 to 19:00.
    Public Shared ReadOnly BaseRows As String =
        "INSERT INTO SYSTM (KAISYA, HAJIME, SIME) VALUES (1, 4, 0);" &
        "INSERT INTO TANTO (KAISYA, CD, NAME, PASSWORD, TLEVEL, TENPO, SALARY) VALUES " &
        "(1, 1, '山田', 0, 9, 2, 0), (1, 2, '佐藤', 1234, 3, 1, 1), (1, 3, '鈴木', 0, 1, 1, 0);" &
        "INSERT INTO SIFTMF (KAISYA, CD_TEXT, SK_TIME, TK_TIME, BK1_ST, BK1_ED, STD_TIME) VALUES " &
        "(1, 'A', 900, 1800, 1200, 1300, 800), (1, 'v', 900, 1500, 1200, 1300, 500);" &
        "INSERT INTO SIFTMR (KAISYA, SYYMM, TANTO, TENPO, SEIKIN_CNT) VALUES " &
        "(1, {0}, 1, 0, 3), (1, {0}, 2, 1, 0);" &
        "INSERT INTO SIFTTR (KAISYA, S_DATE, TANTO, CD_TEXT, SFLAG_J, SK_TIME, TK_TIME, BK1_ST, BK1_ED) VALUES " &
        "(1, {0}01, 1, 'A', 1, 900, 1800, 1200, 1300), (1, {0}02, 1, 'A', 1, 900, 1800, 1200, 1300), " &
        "(1, {0}03, 1, 'A', 1, 900, 1800, 1200, 1300);" &
        "UPDATE SIFTTR SET CD_TEXT_J = 'A', SK_TIME_J = 900, TK_TIME_J = 1800, BK1_ST_J = 1200, BK1_ED_J = 1300 WHERE S_DATE = {0}01;" &
        "UPDATE SIFTTR SET CD_TEXT_J = 'A', SK_TIME_J = 830, TK_TIME_J = 1900, BK1_ST_J = 1200, BK1_ED_J = 1300 WHERE S_DATE = {0}02;"

    ' A database that refuses every change of a monthly record, until DROP TRIGGER Refuse.
    Public Const RefuseMonthlyRecord As String = "CREATE TRIGGER Refuse BEFORE UPDATE ON SIFTMR BEGIN SELECT RAISE(ABORT, 'refused'); END"

    Public Form As mFrmH7651DKA
    Public ReadOnly Seen As New List(Of String)
    Public ReadOnly Answers As New Queue(Of Action(Of Form))
    Private ReadOnly mhstOpen As New HashSet(Of Form)
    Private WithEvents tmrDialog As New System.Windows.Forms.Timer With {.Interval = 50}

    ''' <param name="strRows">Rows instead of BaseRows ({0} is last month).</param>
    ''' <param name="setSettings">Changes to the shipped settings before the start.</param>
    ''' <param name="blnKeepDatabase">Starts again on the database as the last screen left it.</param>
    Public Sub New(Optional strRows As String = Nothing, Optional setSettings As Action(Of cls初期設定) = Nothing,
                   Optional blnKeepDatabase As Boolean = False)
        If Not blnKeepDatabase Then
            If IO.File.Exists(DbFile) Then IO.File.Delete(DbFile)
            Execute(IO.File.ReadAllText(IO.Path.Combine(Folder, "schema.sql")) & String.Format(If(strRows, BaseRows), LastMonth))
        End If

        ' The shipped settings, pointed at the test database, through the program's own class.
        Dim objComm As New clsCommDB With {.mstrPATH = Folder}
        Assert.True(objComm.pfc共通開始(Nothing))
        With objComm.Xml初期設定
            .Xmlオラクル = "Data Source=" & DbFile
            .Xml担当者 = "00001"
            .Xml実行チェック = False
            .XmlLOG = "1"
            .XmlLOG_PATH = LogFolder
        End With
        If setSettings IsNot Nothing Then setSettings(objComm.Xml初期設定)
        objComm.psb共通終了()
        If IO.Directory.Exists(LogFolder) Then IO.Directory.Delete(LogFolder, True)

        ' What a new process holds: FormClosed clears these and Load adds the tables' columns.
        gobjCommDB = New clsCommDB
        gobjSYSTM = New clsSYSTM
        gobjTENPO = New clsTENPO
        gobjTanto = New clsTANTO
        gobjSIFTMF = New clsSIFTMF
        gobjSIFTTR = New clsSIFTTR
        gobjSIFTMR = New clsSIFTMR
        gobjSNAME = New clsSNAME
        gFrmMs_Get = New FrmMs_Get
        gobjPassWord = New FrmPassWord
        gdtbSIFTTR = New DataTable
        gdtbSIFTMF = New DataTable
        gdtbTanto = New DataTable
        gintYYYYMM_Back = 0
        gintSIFTMR_Type = 0
        gblnCellErr = False
        gblnTanto_Cancel = False
        gblnTantoCheckOk = False
        gblnCompute_Disp = False
        tmrDialog.Start()
    End Sub

    ''' <summary>Shows the form: Load and Frm_Shown run, answering the dialogs they open.</summary>
    Public Function Show() As Screen
        Form = New mFrmH7651DKA
        Form.Show()
        Pump()
        Return Me
    End Function

    Public Shared Sub Pump(Optional intMs As Integer = 300)
        Dim dtmEnd As Date = Now.AddMilliseconds(intMs)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Now < dtmEnd
    End Sub

    Private Sub tmrDialog_Tick(sender As Object, e As EventArgs) Handles tmrDialog.Tick
        mhstOpen.RemoveWhere(Function(frm) Not frm.Visible)
        For Each frmOpen As Form In Application.OpenForms.Cast(Of Form).ToList()
            If frmOpen Is Form OrElse Not frmOpen.Visible OrElse Not frmOpen.Modal OrElse Not mhstOpen.Add(frmOpen) Then Continue For
            Dim fldText As FieldInfo = frmOpen.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Seen.Add(If(fldText Is Nothing, frmOpen.GetType().Name, CStr(fldText.GetValue(frmOpen))))
            If Answers.Count > 0 Then
                Answers.Dequeue()(frmOpen)
            ElseIf fldText IsNot Nothing AndAlso frmOpen.CancelButton Is Nothing Then
                frmOpen.DialogResult = DialogResult.OK
            Else
                frmOpen.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    '/* Answers for the dialogs */
    Public Shared Function Answer(result As DialogResult) As Action(Of Form)
        Return Sub(frm) frm.DialogResult = result
    End Function

    Public Shared Function ChooseStaff(lngCD As Long) As Action(Of Form)
        Return Sub(frm)
                   Dim lvwList As ListView = frm.Controls.OfType(Of ListView)().First()
                   lvwList.Items.Cast(Of ListViewItem)().First(Function(item) item.Text = CStr(lngCD)).Selected = True
                   CType(frm.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    Public Shared Function TypePassword(strPassWord As String) As Action(Of Form)
        Return Sub(frm)
                   frm.Controls.OfType(Of TextBox)().First().Text = strPassWord
                   CType(frm.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    '/* The form's controls */
    Public Function Find(Of T As Control)(strName As String) As T
        Return CType(Form.Controls.Find(strName, True)(0), T)
    End Function

    ''' <summary>The text of a control of the form, by name.</summary>
    Public Function Text(strName As String) As String
        Return Find(Of Control)(strName).Text
    End Function

    Public ReadOnly Property Keys As cntFkeyPanel1250.cntFkeyPanel1250
        Get
            Return Find(Of cntFkeyPanel1250.cntFkeyPanel1250)("CntFP")
        End Get
    End Property

    Public ReadOnly Property Header As cntHaedPanel1250.cntHeadPanel1250
        Get
            Return Find(Of cntHaedPanel1250.cntHeadPanel1250)("CntHP")
        End Get
    End Property

    Public ReadOnly Property Grid As GrapeCity.Win.MultiRow.GcMultiRow
        Get
            Return Find(Of GrapeCity.Win.MultiRow.GcMultiRow)("MrsSIFT")
        End Get
    End Property

    ''' <summary>A function key as Frm_KeyDown hands it to the key panel (1-12; 13-24 with Shift).</summary>
    Public Sub Press(intKey As Integer)
        If intKey > 12 Then Keys.cntsubFP_Disp(2)
        Keys.cntFkey_Down_Chk(intKey - If(intKey > 12, 12, 0))
        Pump()
        If intKey > 12 AndAlso Not Form.IsDisposed Then Keys.cntsubFP_Disp(1)
    End Sub

    ''' <summary>Types into a field and leaves it as Enter does.</summary>
    Public Sub Enter(txtBox As TextBox, strText As String)
        txtBox.Focus()
        txtBox.Text = strText
        Form.SelectNextControl(txtBox, True, True, True, True)
        Pump()
    End Sub

    ''' <summary>Opens last month's (or the given month's) record of a staff member.</summary>
    Public Sub Open(lngTanto As Long, Optional intYYYYMM As Integer = 0)
        Enter(Form.txtYYYYMM, Format(If(intYYYYMM = 0, LastMonth, intYYYYMM), "0000/00"))
        Enter(Form.txt担当者, CStr(lngTanto))
    End Sub

    ''' <summary>The settings file as the program reads it.</summary>
    Public Shared Function Settings() As cls初期設定
        Dim objComm As New clsCommDB With {.mstrPATH = Folder}
        Assert.True(objComm.pfc共通開始(Nothing))
        Return objComm.Xml初期設定
    End Function

    Public Shared Function LogLines() As String()
        Return IO.Directory.GetFiles(LogFolder).SelectMany(Function(f) IO.File.ReadAllLines(f)).ToArray()
    End Function

    ''' <summary>Puts a value into a grid cell and leaves it for the next cell, as typing and Enter do.</summary>
    Public Sub EditCell(intRow As Integer, strCell As String, objValue As Object)
        Grid.CurrentCellPosition = New GrapeCity.Win.MultiRow.CellPosition(intRow, strCell)
        Grid(intRow, strCell).Value = objValue
        Grid.CurrentCellPosition = New GrapeCity.Win.MultiRow.CellPosition(intRow, Grid.Columns(Grid.Columns(strCell).Index + 1).Name)
        Pump()
    End Sub

    '/* The database */
    Public Shared Sub Execute(strSQL As String)
        Using cnn As New SqliteConnection("Data Source=" & DbFile)
            cnn.Open()
            Using cmd As New SqliteCommand(strSQL, cnn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Shared Function Query(strSQL As String) As DataTable
        Dim dtb As New DataTable
        Using adp As New SqliteDataAdapter(strSQL, "Data Source=" & DbFile)
            adp.Fill(dtb)
        End Using
        Return dtb
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing AndAlso Not Form.IsDisposed Then
            ' As F1 does, so that the staff field's LostFocus skips its lookup while closing.
            gblnTanto_Cancel = True
            Form.Close()
            Pump(100)
        End If
        tmrDialog.Stop()
        tmrDialog.Dispose()
    End Sub

End Class
