''' <summary>
''' On click, if Form1 isn't maximized, records TableLayoutPanel2's size, unanchors it, maximizes
''' Form1, closes this form and tells the user how to return.
''' </summary>
Public Class dost_rozm

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If Form1.WindowState <> FormWindowState.Maximized Then
            ' Size is captured before maximizing changes it.
            Form1.okno_width = Form1.TableLayoutPanel2.Width
            Form1.okno_height = Form1.TableLayoutPanel2.Height
            ' With no anchors the panel keeps its recorded size instead of stretching.
            Form1.TableLayoutPanel2.Anchor = AnchorStyles.None

            Form1.WindowState = FormWindowState.Maximized
            Me.Close()
            MessageBox.Show("Aby wrócić do widoku pełnego okna na ekranie wybierz PEŁNE OKNO w menu DOSTOSUJ ROZMIAR", "Informacja", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
End Class
