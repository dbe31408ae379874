' Stand-in for DevComponents DotNetBar's controls (DevComponents.DotNetBar.Controls) that the
' program uses: ComboBoxEx (a ComboBox), TextBoxX (a TextBox) and DesktopAlert, whose Show puts
' the text in a small window near a screen corner; the window closes after the given seconds,
' and a click on it calls the callback with the alert id and closes it.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar.Controls

    Public Class ComboBoxEx
        Inherits ComboBox
    End Class

    Public Class TextBoxX
        Inherits TextBox
    End Class

    Public Class DesktopAlert

        Private Shared ReadOnly _open As New List(Of Form)

        ' symbol, symbolSet, symbolColor and alertColor are looks that the plain window leaves out.
        Public Shared Sub Show(ByVal text As String, ByVal symbol As String, ByVal symbolSet As eSymbolSet, ByVal symbolColor As Color,
                               ByVal alertColor As eDesktopAlertColor, ByVal position As eAlertPosition,
                               ByVal autoCloseTimeOut As Integer, ByVal alertId As Long, ByVal alertClickAction As Action(Of Long))
            Dim f As New Form()
            f.FormBorderStyle = FormBorderStyle.None
            f.ShowInTaskbar = False
            f.TopMost = True
            f.StartPosition = FormStartPosition.Manual
            f.BackColor = Color.FromArgb(43, 87, 151)
            f.Size = New Size(360, 90)
            Dim lbl As New Label()
            lbl.Dock = DockStyle.Fill
            lbl.ForeColor = Color.White
            lbl.Padding = New Padding(8)
            lbl.Text = text
            lbl.Cursor = Cursors.Hand
            f.Controls.Add(lbl)

            Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
            Dim stackOffset As Integer = _open.Count * (f.Height + 6)
            Dim x As Integer = If(position = eAlertPosition.TopLeft OrElse position = eAlertPosition.BottomLeft, area.Left + 10, area.Right - f.Width - 10)
            Dim y As Integer = If(position = eAlertPosition.TopLeft OrElse position = eAlertPosition.TopRight, area.Top + 10 + stackOffset, area.Bottom - f.Height - 10 - stackOffset)
            f.Location = New Point(x, y)

            Dim closer As New Timer()
            closer.Interval = Math.Max(1, autoCloseTimeOut) * 1000
            AddHandler closer.Tick, Sub(s, e) f.Close()
            AddHandler lbl.Click, Sub(s, e)
                                      If alertClickAction IsNot Nothing Then alertClickAction(alertId)
                                      f.Close()
                                  End Sub
            AddHandler f.FormClosed, Sub(s, e)
                                         closer.Dispose()
                                         _open.Remove(f)
                                     End Sub
            _open.Add(f)
            f.Show()
            f.BringToFront()
            closer.Start()
        End Sub
    End Class

End Namespace
