Public Class frmInputBox

    Private mfCancelled As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub frmInputBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmInputBox_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The title-bar close button and Alt+F4 count as a cancel. The buttons hide the form
        ' first, so their close finds it no longer visible.
        If e.CloseReason = System.Windows.Forms.CloseReason.UserClosing AndAlso Me.Visible Then
            Cancelled = True
        End If
    End Sub

    Public Property Cancelled() As Boolean
        Get
            Return mfCancelled
        End Get

        Set(ByVal Value As Boolean)
            mfCancelled = Value
        End Set
    End Property


    ''' <summary>
    ''' Esc also lands here, because btnCancel is the form's CancelButton.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Cancelled = True
        ' Hide rather than Close keeps the text and Cancelled readable once ShowDialog returns.
        Me.Hide()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Enter also lands here through AcceptButton.
        Cancelled = False
        Me.Hide()
    End Sub

End Class
