''' <summary>
''' A small modal window: once shown it calls the callback for each step from Min up to Max
''' (exclusive), moves the bar and closes itself.
''' </summary>
Public Class frmProgress
    Inherits System.Windows.Forms.Form

    Public Delegate Sub ProgressCallback(ByVal Index As Integer, ByVal Progress As frmProgress)

    ''' <summary>
    ''' The callback adds its undo entries here.
    ''' </summary>
    Public List As ArrayList
    Private Bar As New ProgressBar
    Private Callback As ProgressCallback

    Public Sub New(ByVal Min As Integer, ByVal Max As Integer, ByVal StepSize As Integer, ByVal FormOwner As Form, ByVal Callback As ProgressCallback)
        MyBase.New()
        Me.Callback = Callback
        Bar.Minimum = Min
        Bar.Maximum = Max
        Bar.Step = StepSize
        Bar.SetBounds(8, 8, 304, 20)
        Controls.Add(Bar)
        ClientSize = New Size(320, 36)
        FormBorderStyle = FormBorderStyle.FixedDialog
        ControlBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
    End Sub

    Public Sub SetStateMultiple()
        Text = objResources.ResStrings.Item("ProgressMultiple")
    End Sub

    Private Sub frmProgress_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        For i As Integer = Bar.Minimum To Bar.Maximum - 1 Step Bar.Step
            Callback(i, Me)
            Bar.PerformStep()
            Application.DoEvents()
        Next
        Close()
    End Sub

End Class
