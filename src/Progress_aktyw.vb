''' <summary>
''' Runs the same timer-driven progress dialog as the other file, but fills in 12 ticks and shows
''' its own pair of messages. Closing the form stops a timer that is still running.
''' </summary>
Public Class Progress_aktyw

    Private Property font_pyt As Integer

    Private Sub Progress_aktyw_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If (Timer1.Enabled = True) Then Timer1.Stop()

    End Sub

    Private Sub Progress_aktyw_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        font_pyt = (0.0161 * Form1.TableLayoutPanel2.Height) + 0.4355
        Me.Font = New Font(Me.Font.FontFamily, font_pyt + 3)
        Label1.Text = "Proszę czekać. Aktywacja w toku ..."
        ProgressBar1.Value = 0
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Maximum is reassigned on every tick. Value starts at 0 and rises by one each tick, so
        ' the bar fills on the twelfth tick.
        ProgressBar1.Maximum = 12
        ProgressBar1.Value = ProgressBar1.Value + 1
        If ProgressBar1.Value >= ProgressBar1.Maximum Then
            Timer1.Stop()
            Label1.Text = "Proszę czekać. Finalizacja aktywacji ..."
        End If
    End Sub
End Class
