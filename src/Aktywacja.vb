Public Class Aktywacja

    <System.Runtime.InteropServices.DllImport("kernel32.dll")>
    Private Shared Function GetVolumeInformation(ByVal rootPathName As String, ByVal volumeNameBuffer As System.Text.StringBuilder, ByVal volumeNameSize As Integer, ByRef volumeSerialNumber As UInteger, ByRef maximumComponentLength As UInteger, ByRef fileSystemFlags As UInteger, ByVal fileSystemNameBuffer As System.Text.StringBuilder, ByVal fileSystemNameSize As Integer) As Boolean
    End Function

    ''' <summary>
    ''' The serial number of the system drive, or an empty string where the system reports none.
    ''' </summary>
    Public Function GetDriveSerialNumber() As String
        Try
            Dim serial As UInteger
            If GetVolumeInformation(IO.Path.GetPathRoot(Environment.SystemDirectory), Nothing, 0, serial, 0, 0, Nothing, 0) Then
                Return serial.ToString("X8")
            End If
        Catch ex As Exception
        End Try
        Return ""
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The progress dialog runs on its own STA thread while the request waits here.
        Dim postep As New Progress_aktyw
        Dim myThread As New System.Threading.Thread(AddressOf postep.ShowDialog)
        myThread.SetApartmentState(System.Threading.ApartmentState.STA)
        myThread.Start()

        Dim odpowiedz As String
        Try
            Dim UUID As String = GetDriveSerialNumber()
            If UUID.Length = 0 Then UUID = My.Computer.Name
            Dim dane As String = "deviceID=" + Uri.EscapeDataString(UUID) + "&key=" + Uri.EscapeDataString(TextBox1.Text)
            Using klient As New System.Net.WebClient()
                klient.Encoding = System.Text.Encoding.UTF8
                klient.Headers(System.Net.HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded"
                odpowiedz = klient.UploadString(My.Settings.AdresAktywacji, dane)
            End Using
        Catch ex As Exception
            odpowiedz = "Błąd połączenia: " + ex.Message
        End Try

        ' The dialog can be closed only through its own thread, once its window exists.
        Do While myThread.IsAlive AndAlso Not postep.IsHandleCreated
            System.Threading.Thread.Sleep(10)
        Loop
        If myThread.IsAlive Then postep.Invoke(Sub() postep.Close())
        Label2.Text = odpowiedz
    End Sub
End Class
