''' <summary>
''' Fills a two-column grid with name and value rows when the form loads, covering the current user,
''' the operating system, physical memory and the primary screen. The memory values are raw byte
''' counts turned into text. The resolution is built as width, " x ", height, so a 1920 by 1080
''' screen shows "1920 x 1080".
''' </summary>
Public Class Systeminformationen

    Private Sub Systeminformationen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With DGVSysteminformationen
            .ColumnCount = 2
            With .Rows
                .Add("User", My.User.Name)
                .Add("Betriebssystem", My.Computer.Info.OSFullName)
                .Add("Plattform", My.Computer.Info.OSPlatform)
                .Add("Version", My.Computer.Info.OSVersion)
                .Add("Hauptspeicher", Convert.ToString(My.Computer.Info.TotalPhysicalMemory))
                .Add("davon verfügbar", Convert.ToString(My.Computer.Info.AvailablePhysicalMemory))
                .Add("Bildschirmauflösung", My.Computer.Screen.Bounds.Width & " x " & My.Computer.Screen.Bounds.Height)
                .Add("Bits pro Pixel", Convert.ToString(My.Computer.Screen.BitsPerPixel))
            End With
        End With

    End Sub
End Class
