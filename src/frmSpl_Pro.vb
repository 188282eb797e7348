''' <summary>
''' A splash form that fades out and then closes. When tmrUnload fires once, it starts tmrOpacity,
''' which lowers the opacity and asks the form to close on each tick. The Closing handler cancels
''' every close until the opacity reaches zero.
''' </summary>
Public Class frmSpl_Pro

#Region "Methods"

#Region "General"

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region 'General

#End Region 'Methods

#Region "Private Variables"

    Private blnLoadOtherForm As Boolean
    ''' <summary>
    ''' Set only once opacity reaches zero; while False, Closing cancels every close attempt.
    ''' </summary>
    Private blnUnloadForm As Boolean

#End Region 'Private Variables

#Region "Event handlers"

#Region "General"

    Private Sub tmrOpacity_Tick(ByVal sender As Object,
    ByVal e As System.EventArgs) Handles tmrOpacity.Tick

        ' From full opacity, steps of 0.05 reach zero after about twenty ticks.
        Opacity -= 0.05
        If Opacity <= 0 Then blnUnloadForm = True
        ' Called on every tick, but cancelled until blnUnloadForm is set.
        Close()

    End Sub

    Private Sub frmSpl_Pro_Closing(
    ByVal sender As Object,
    ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Runs on every close attempt, including cancelled ones, so the tray icon hides when
        ' fading starts.
        If NotifyIcon.Visible Then NotifyIcon.Visible = False
        If Not blnUnloadForm Then e.Cancel = True Else tmrOpacity.Enabled = False

    End Sub

#End Region 'General

    Private Sub tmrUnload_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUnload.Tick

        ' Disabled first so the handoff to the fade happens only once.
        Me.tmrUnload.Enabled = False
        Me.tmrOpacity.Enabled = True

    End Sub

    Private Sub lblJalveto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblJalveto.LinkClicked
        mBrowser._Open("http://www.jalveto.com/")
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
#End Region 'Event handlers
End Class
