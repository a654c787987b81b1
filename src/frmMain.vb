''' <summary>
''' Main window: clicking the start picture opens frmPlay as a modal dialog, hovering it shows a
''' hand cursor, and btnDoor widens or narrows the form. The header panel is filled with a gradient
''' between two public colours that are read on every repaint.
''' </summary>
Public Class frmMain
    Inherits System.Windows.Forms.Form
    Public FirstGradientColor As Color = Color.Black
    Public SecondGradientColor As Color = Color.Maroon
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 261 is the collapsed width, which matches the ">" text that btnDoor starts from.
        Me.Width = 261
    End Sub

    Private Sub picStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picStart.Click
        frmPlay.ShowDialog()
    End Sub
    Private Sub RandomDuration()
        Dim _ini As New Random  'Memunculkan Nilai Random
        Dim _play As Integer    'Nilai Random Yang Di Play
        ' There is no exit, so this blocks its thread forever, beeping a random pitch from 500 to
        ' 9999 Hz for half a second each time.
        While True
            _play = _ini.Next(500, 10000)
            Console.Beep(_play, 500)
        End While
    End Sub

    Private Sub PanelHead_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelHead.Paint
        Dim lgbg As New System.Drawing.Drawing2D.LinearGradientBrush( _
        New Rectangle(0, 0, PanelHead.Width, PanelHead.Height), _
        Me.FirstGradientColor, _
        Me.SecondGradientColor, _
        1, False)
        e.Graphics.FillRectangle(lgbg, New Rectangle(1, 0, PanelHead.Width - 1, PanelHead.Height - 1))
        ' A new brush is built on every paint, so it is released here.
        lgbg.Dispose()
    End Sub

    Private Sub picStart_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picStart.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub picStart_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picStart.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub LinkURL_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Process.Start("http://www.insectsound.example")
    End Sub

    Private Sub btnDoor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoor.Click
        ' The button text doubles as state, where ">" means collapsed.
        If btnDoor.Text = ">" Then
            Me.Width = 465
            btnDoor.Text = "<"
        Else
            Me.Width = 261
            btnDoor.Text = ">"
        End If
    End Sub

    Private Sub LinkURL_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkURL.LinkClicked
        Process.Start("http://www.insectsound.example")
    End Sub
End Class
