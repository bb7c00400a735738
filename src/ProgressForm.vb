' Shows a dialog that runs a caller-supplied DoWork handler on a BackgroundWorker once the form
' appears. It lets the user request cancellation, and on completion it stores the worker's result
' or exception and closes with OK, Cancel or Abort to match.
Imports System.ComponentModel

Public Class ProgressForm

    Private _result As Object = Nothing
    Private _error As Exception = Nothing

    Public Sub New(ByVal [text] As String, ByVal doWork As DoWorkEventHandler)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        AddHandler Shown, New EventHandler(AddressOf ProgressForm_Shown)
        AddHandler StopButton.Click, New EventHandler(AddressOf StopButton_Click)
        ' Whatever the caller's handler assigns to e.Result is returned by Result after a
        ' successful run.
        AddHandler BackgroundWorker1.DoWork, doWork
        AddHandler BackgroundWorker1.ProgressChanged, New ProgressChangedEventHandler(AddressOf BackgroundWorker1_ProgressChanged)
        AddHandler BackgroundWorker1.RunWorkerCompleted, New RunWorkerCompletedEventHandler(AddressOf BackgroundWorker1_RunWorkerCompleted)
        MyBase.Text = [text]
        Me.Label1.Text = "データベース読み込み中..."
    End Sub

    Public ReadOnly Property Result() As Object
        Get
            Return _result
        End Get
    End Property

    Public Property [Error]() As Exception
        Get
            Return _error
        End Get
        Set(ByVal value As Exception)
            _error = value
        End Set
    End Property

    Public ReadOnly Property BackgroundWorker() As BackgroundWorker
        Get
            Return BackgroundWorker1
        End Get
    End Property

    Private Sub ProgressForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Starting the work here rather than in the constructor means the form is visible before
        ' the work begins.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub StopButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' CancelAsync only sets CancellationPending, so the DoWork handler must check it and set
        ' e.Cancel. Disabling the button stops repeated requests.
        StopButton.Enabled = False
        BackgroundWorker1.CancelAsync()
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)
        ' Error is tested first and e.Result is read only on success, because reading it after a
        ' failure or a cancellation throws.
        If e.Error IsNot Nothing Then
            _error = e.Error
            DialogResult = Windows.Forms.DialogResult.Abort
        ElseIf e.Cancelled Then
            DialogResult = Windows.Forms.DialogResult.Cancel
        Else
            _result = e.Result
            DialogResult = Windows.Forms.DialogResult.OK
        End If
        Close()
    End Sub

End Class
