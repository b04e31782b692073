Imports System.Reflection
Imports GrapeCity.Win.MultiRow
Imports Npgsql

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the main form as the program does, beside the shipped settings files, and answers its
''' dialogs: each message box is recorded and closed with the next queued answer (OK by default);
''' any other dialog goes to the next of Dialogs.
''' </summary>
Friend Module Harness

    Friend ReadOnly Messages As New List(Of String)
    Friend ReadOnly Answers As New Queue(Of DialogResult)
    Friend ReadOnly Dialogs As New Queue(Of Action(Of Form))
    Private WithEvents mtmrAnswer As Timer
    Private mblnPrepared As Boolean
    Private ReadOnly mqueWork As New Concurrent.BlockingCollection(Of Action)
    Private mthdUi As Threading.Thread

    ''' <summary>
    ''' Runs a test's body on the one thread that owns every form and timer of the run.
    ''' </summary>
    Friend Sub OnUi(ByVal act As Action)
        If mthdUi Is Nothing Then
            mthdUi = New Threading.Thread(Sub()
                                              For Each actWork As Action In mqueWork.GetConsumingEnumerable()
                                                  actWork()
                                              Next
                                          End Sub) With {.IsBackground = True}
            mthdUi.SetApartmentState(Threading.ApartmentState.STA)
            mthdUi.Start()
        End If
        ' Whatever the body leaves open is closed, and its answers dropped, after it.
        Dim exErr As Exception = Nothing
        Dim evtDone As New Threading.ManualResetEventSlim
        mqueWork.Add(Sub()
                         Try
                             act()
                         Catch ex As Exception
                             exErr = ex
                         Finally
                             For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                 frm.Close()
                                 frm.Dispose()
                             Next
                             If mtmrAnswer IsNot Nothing Then mtmrAnswer.Dispose()
                             Messages.Clear()
                             Answers.Clear()
                             Dialogs.Clear()
                         End Try
                         evtDone.Set()
                     End Sub)
        evtDone.Wait()
        If exErr IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(exErr).Throw()
    End Sub

    Friend ReadOnly Property Dir As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    ''' <summary>
    ''' The test host is not where the build put the program, so the shipped Ini and Label folders
    ''' are laid beside the host, fresh for each test, with the test's own database rows.
    ''' </summary>
    Friend Function Open(Optional ByVal actBefore As Action = Nothing) As frmH0562QF
        If Not mblnPrepared Then
            Sql("DELETE FROM m_tenpo; DELETE FROM m_tanto; DELETE FROM m_syohn; DELETE FROM t_syohn_h;" &
                "INSERT INTO m_tenpo VALUES (1, 1, '本店'), (1, 2, '駅前店');" &
                "INSERT INTO m_tanto VALUES (1, 1, '山田 太郎', 0, 0), (1, 2, '佐藤 花子', 1, 1234);" &
                "INSERT INTO m_syohn VALUES (1, 1, 4901234567894, 'ボールペン 黒', 'BP-100', 'ブラック', 150, '', 0)," &
                "(1, 1, 4912345678904, 'ノート A5', 'NT-A5', 'ホワイト', 300, 'OPEN', 0)," &
                "(1, 1, 4901234567917, 'ボールペン 赤', 'BP-101', 'レッド', 150, '', 20261201);" &
                "INSERT INTO t_syohn_h VALUES (1, 1, 4901234567894, 10)")
            mblnPrepared = True
        End If
        For Each strSub As String In {"Ini", "Label", "Handy"}
            If Directory.Exists(Path.Combine(Dir, strSub)) Then Directory.Delete(Path.Combine(Dir, strSub), True)
        Next
        For Each strFile As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*", SearchOption.AllDirectories)
            Dim strRel As String = strFile.Substring(AppDomain.CurrentDomain.BaseDirectory.Length).TrimStart("/"c)
            If strRel.StartsWith("Ini/") OrElse strRel.StartsWith("Label/") Then
                Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(Dir, strRel)))
                File.Copy(strFile, Path.Combine(Dir, strRel))
            End If
        Next
        ' A new timer each time: it ticks in the message loop of the thread that runs the test.
        mtmrAnswer = New Timer With {.Interval = 50}
        mtmrAnswer.Start()
        If actBefore IsNot Nothing Then actBefore()
        Dim frm As New frmH0562QF
        frm.Show()
        Pump(Function() frm.lblMessage.Text = "")
        Return frm
    End Function

    Friend Sub Close(ByVal frm As frmH0562QF)
        If Not frm.IsDisposed Then frm.Close()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Replaces a tag's text in one of the settings files beside the host.
    ''' </summary>
    Friend Sub SetIni(ByVal strFile As String, ByVal strTag As String, ByVal strValue As String)
        Dim strPath As String = Path.Combine(Dir, "Ini", strFile)
        Dim strXml As String = File.ReadAllText(strPath)
        Dim intFrom As Integer = strXml.IndexOf("<" & strTag & ">") + strTag.Length + 2
        File.WriteAllText(strPath, strXml.Substring(0, intFrom) & strValue & strXml.Substring(strXml.IndexOf("</" & strTag & ">")), Text.Encoding.UTF8)
    End Sub

    Friend Sub Sql(ByVal strSQL As String)
        Using cnn As New NpgsqlConnection("Host=localhost;Database=mate;Username=mate;Password=mate")
            cnn.Open()
            Using cmd As New NpgsqlCommand(strSQL, cnn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Lets the form's messages run until blnDone holds, or for a while.
    ''' </summary>
    Friend Sub Pump(Optional ByVal blnDone As Func(Of Boolean) = Nothing, Optional ByVal intMs As Integer = 3000)
        Dim dtmEnd As Date = Date.Now.AddMilliseconds(intMs)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop Until Date.Now > dtmEnd OrElse (blnDone IsNot Nothing AndAlso blnDone())
    End Sub

    Friend Sub Press(ByVal ctl As Control, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {New KeyEventArgs(key)})
        Pump(Nothing, 200)
    End Sub

    ''' <summary>
    ''' Types strText into a grid cell and presses Enter, as a user does.
    ''' </summary>
    Friend Sub TypeCell(ByVal frm As frmH0562QF, ByVal intRow As Integer, ByVal strCell As String, ByVal strText As String)
        frm.ActiveControl = frm.mrsMEISAI
        frm.mrsMEISAI.CurrentCellPosition = New CellPosition(intRow, strCell)
        frm.mrsMEISAI.BeginEdit(True)
        frm.mrsMEISAI.EditingControl.Text = strText
        SelectionActions.MoveToNextCell.Execute(frm.mrsMEISAI)
        Pump(Nothing, 200)
    End Sub

    ''' <summary>
    ''' Chooses the row of lngCD in a picker's list with its 選択 button.
    ''' </summary>
    Friend Sub Choose(ByVal frm As frmSelectList, ByVal lngCD As Long)
        For Each row As DataGridViewRow In frm.dgvList.Rows
            If CLng(row.Cells(0).Value) = lngCD Then frm.dgvList.CurrentCell = row.Cells(0)
        Next
        frm.SelectButton.PerformClick()
    End Sub

    Private Sub mtmrAnswer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mtmrAnswer.Tick
        For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If frm.GetType().Name = "MessageBoxForm" AndAlso frm.Visible Then
                Messages.Add(CStr(frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)))
                frm.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            ElseIf frm.Modal AndAlso frm.Visible AndAlso Dialogs.Count > 0 Then
                Dialogs.Dequeue()(frm)
            End If
        Next
    End Sub

End Module
