Imports System.Collections.Generic
Imports System.IO
Imports System.Threading

''' <summary>
''' Starts the program as its Main does, on a thread of its own with a message loop, and drives it
''' with steps run from a timer: each step waits for its condition, then runs its action. Message
''' boxes that come up are recorded and closed.
''' </summary>
Public Class ProgramRunner

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly mSteps As New Queue(Of KeyValuePair(Of Func(Of Boolean), Action))
    Private mError As Exception
    Private mintMessagesRead As Integer

    Public Shared ReadOnly Property AppDir As String
        Get
            Return Path.GetDirectoryName(GetType(mFrmH2182MT).Assembly.Location)
        End Get
    End Property

    Public Shared ReadOnly Property DefinitionFile As String
        Get
            Return Path.Combine(AppDir, "INI", "H2182MT_月間売上ｶﾚﾝﾀﾞｰ表A.xml")
        End Get
    End Property

    ''' <summary>Adds a step that waits until the condition holds.</summary>
    Public Function Then_(condition As Func(Of Boolean)) As ProgramRunner
        mSteps.Enqueue(New KeyValuePair(Of Func(Of Boolean), Action)(condition, Sub()
                                                                                 End Sub))
        Return Me
    End Function

    ''' <summary>Adds a step that runs once.</summary>
    Public Function Do_(action As Action) As ProgramRunner
        mSteps.Enqueue(New KeyValuePair(Of Func(Of Boolean), Action)(Function() True, action))
        Return Me
    End Function

    ''' <summary>Presses function key n on the key panel of the range screen.</summary>
    Public Function Key(ByVal n As Integer) As ProgramRunner
        Return Do_(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(n))
    End Function

    ''' <summary>A key on a form, as its key handling (KeyPreview) gets it.</summary>
    Public Shared Sub PressKey(frm As Form, key As Keys)
        GetType(Form).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(frm, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Waits until a message box has come up and been closed, and hands on its text.</summary>
    Public Function Message(check As Action(Of String)) As ProgramRunner
        Then_(Function() Messages.Count > mintMessagesRead)
        Return Do_(Sub()
                       mintMessagesRead += 1
                       check(Messages(mintMessagesRead - 1))
                   End Sub)
    End Function

    ''' <summary>Runs Main with fresh globals and the steps; fails on an error or after the time limit.</summary>
    Public Sub Run(Optional ByVal intSeconds As Integer = 120)
        Dim th As New Thread(AddressOf RunThread)
        th.SetApartmentState(ApartmentState.STA)
        th.Start()
        If Not th.Join(intSeconds * 1000) Then
            th.Abort()
            Throw New TimeoutException("The program did not end; steps left: " & mSteps.Count & "; messages: " & String.Join(" / ", Messages) &
                                        If(mError Is Nothing, "", "; error: " & mError.Message))
        End If
        If mError IsNot Nothing Then Throw New Exception("A step failed: " & mError.Message, mError)
        Assert.True(mSteps.Count = 0, "The program ended with " & mSteps.Count & " steps left; messages: " & String.Join(" / ", Messages))
    End Sub

    Private Sub RunThread()
        ResetGlobals()
        Dim tmr As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler tmr.Tick, AddressOf Tick
        tmr.Start()
        Try
            mFrmH2182MT.Main()
        Catch ex As Exception
            If mError Is Nothing Then mError = ex
        End Try
        tmr.Stop()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        ' Message boxes are closed even while a step's action runs (they come up inside it).
        For Each frm As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            If frm.GetType().Name = "MessageBoxForm" AndAlso frm.Visible Then
                Messages.Add(CStr(frm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm)))
                frm.Close()
                Exit Sub
            End If
        Next
        If mError IsNot Nothing OrElse mSteps.Count = 0 OrElse mblnStarting Then Exit Sub
        Try
            If Not mSteps.Peek().Key.Invoke() Then Exit Sub
        Catch ex As Exception
            Fail(ex)
            Exit Sub
        End Try
        ' The action runs from a timer of its own: a dialog it opens keeps that tick on the stack,
        ' and this timer goes on with the next steps from inside the dialog.
        Dim action As Action = mSteps.Dequeue().Value
        Dim once As New System.Windows.Forms.Timer With {.Interval = 1}
        mblnStarting = True
        AddHandler once.Tick, Sub()
                                  once.Stop()
                                  mblnStarting = False
                                  Try
                                      action()
                                  Catch ex As Exception
                                      Fail(ex)
                                  End Try
                              End Sub
        once.Start()
    End Sub

    Private mblnStarting As Boolean

    Private Sub Fail(ex As Exception)
        If mError Is Nothing Then mError = ex
        For Each frm As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            frm.Close()
        Next
    End Sub

    ''' <summary>The globals as a new process has them.</summary>
    Private Shared Sub ResetGlobals()
        mcnnMate = New Npgsql.NpgsqlConnection
        gdtbMain = New DataTable
        gdtbKyaku = New DataTable
        gobjCommDB = New clsCommDB.mclsCommDB
        gobjTenpo = New clsTENPO.mclsTENPO
        gobjDbnri = New clsDBNRI.mclsDBNRI
        gobjBunri = New clsBUNRI.mclsBUNRI
        gobjBumon = New clsBUMON.mclsBUMON
        gobjTanto = New clsTANTO.mclsTANTO
        gobjSiire = New clsSIIRE.mclsSIIRE
        gobjMaker = New clsMAKER.mclsMAKER
        gobjSyohn = New clsSYOHN.mclsSYOHN
        gobjKmf = New clsKMF.mclsKMF
        gobjClass = New clsCLASS.mclsCLASS
        gobjEigyo = New clsEIGYO.mclsEIGYO
        gobjRegmf = New clsREGMF.mclsREGMF
        gobjSystm = New clsSYSTM.mclsSYSTM
        gobj日付管理 = New cls共通.mCls日付管理
        gobjPassWord = New frmPassWord.mFrmPassWord
        gFrmプリント範囲 = New Frmプリント範囲.mFrmプリント範囲
        gFrm集計明細 = New Frm集計明細.mFrm集計明細
        gFrmMs_Get = New frmMS_get.mFrmMs_Get
        Frmカレンダー = New FrmH2182MT_カレンダー
    End Sub

End Class
