' Renders the desktop wallpaper named in the current user's registry settings onto a bitmap the
' size of the screen, writes a block of machine and user details over it, saves it as a BMP under
' local application data and makes that file the desktop wallpaper. MakeWallPaper drives the work
' and calls WallPaperText first to build the overlay from the first rows of the data set. The
' original wallpaper path is read before drawing and written back into the registry once the new
' image is applied.
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports Microsoft.Win32
Imports System.Drawing.Imaging

Public Class WallPaper
    Private Declare Auto Function SystemParametersInfo Lib "user32.dll" (ByVal uAction As Integer, ByVal uParam As Integer, ByVal lpvParam As String, ByVal fuWinIni As Integer) As Integer

    Private Const SPI_SETDESKWALLPAPER As Integer = &H14
    Private Const SPIF_UPDATEINIFILE As Integer = &H1
    Private Const SPIF_SENDWININICHANGE As Integer = &H2
    ''' <summary>
    ''' The text block starts this many pixels left of the screen's right edge; on a 1920-pixel-wide
    ''' screen, the text starts at x = 1670.
    ''' </summary>
    Private Const X_Offset As Integer = 250
    Private Const Y_Offset As Integer = 5

    Public Sub MakeWallPaper(ByVal ds As SOSOSDataSet)

        If IsNothing(ds) Then
            Exit Sub
        End If

        ' WallPaperText reads ds.SOS(0) without a check, so an empty SOS table must stop here.
        If ds.SOS.Count = 0 Then
            Exit Sub
        End If

        Dim htmlwallpaper As String = WallPaperText(ds)

        ' Only the screen containing point (1,1) sets the bitmap size, so other monitors are not
        ' covered.
        Dim screenSize As Rectangle = Screen.GetBounds(New System.Drawing.Point(1, 1))
        Dim screen_width As Integer = screenSize.Width
        Dim screen_height As Integer = screenSize.Height

        Dim r As RegistryKey = Registry.CurrentUser
        Dim key As RegistryKey

        Key = r.OpenSubKey("Control Panel\Desktop", False)
        Dim wallpaper As String = Key.GetValue("Wallpaper", "").ToString()
        ' GetValue returns an Object, and it is converted to Integer on assignment.
        Dim wallpaperStyle As Integer = Key.GetValue("WallpaperStyle", 0)
        Dim tileWallpaper As Integer = Key.GetValue("TileWallpaper", 0)
        Key.Close()

        Key = r.OpenSubKey("Control Panel\Colors", False)
        Dim background As String
        If IsNothing(Key) Then
            ' Both this fallback and the default below must be three space-separated integers,
            ' because the fill cases split and parse them.
            background = "0 128 128"
        Else
            background = Key.GetValue("Background", "128 128 128").ToString()
            Key.Close()
        End If

        Dim A_Image As System.Drawing.Bitmap = Nothing
        ' Style -1 selects a plain colour fill and leaves A_Image as Nothing.
        If (wallpaper = "") Or (wallpaper = "(None)") Then
            wallpaperStyle = -1
        Else
            A_Image = New Bitmap(wallpaper)
        End If

        Dim b As New Bitmap(screen_width, screen_height)
        Dim g As Graphics = Graphics.FromImage(b)

        ' Style 0 with TileWallpaper 1 becomes 1 and tiles the image. Other styles keep their
        ' value, and a style outside -1 to 2 draws nothing, leaving the bitmap blank.
        If wallpaperStyle = 0 Then wallpaperStyle += tileWallpaper

        Select Case wallpaperStyle
            Case -1
                Dim rgbValues As String() = background.Split(" ")
                Dim red, green, blue As Integer
                red = CInt(rgbValues(0))
                green = CInt(rgbValues(1))
                blue = CInt(rgbValues(2))
                Dim bc As Brush = New SolidBrush(Color.FromArgb(red, green, blue))
                g.FillRectangle(bc, 0, 0, screen_width, screen_height)
                bc.Dispose()
            Case 0
                Dim rgbValues As String() = background.Split(" ")
                Dim red, green, blue As Integer
                red = CInt(rgbValues(0))
                green = CInt(rgbValues(1))
                blue = CInt(rgbValues(2))
                Dim bc As Brush = New SolidBrush(Color.FromArgb(red, green, blue))
                g.FillRectangle(bc, 0, 0, screen_width, screen_height)
                bc.Dispose()
                ' Centres the image with integer division; an 800-pixel image on a 1920-pixel
                ' screen lands at x = 560. A larger image gets a negative offset and is cropped
                ' evenly.
                g.DrawImage(A_Image, (screen_width - A_Image.Width) \ 2, (screen_height - A_Image.Height) \ 2, A_Image.Width, A_Image.Height)
            Case 1
                ' The loop bound includes the screen edge, so a partial tile is drawn. A width of
                ' 1920 and a 500-pixel image give x = 0, 500, 1000 and 1500, and the last tile
                ' runs past the edge.
                For x_axis As Integer = 0 To screen_width Step A_Image.Width
                    For y_axis As Integer = 0 To screen_height Step A_Image.Height
                        g.DrawImage(A_Image, x_axis, y_axis, A_Image.Width, A_Image.Height)
                    Next
                Next
            Case 2
                g.DrawImage(A_Image, 0, 0, screen_width, screen_height)
        End Select
        ' A_Image is Nothing for style -1, so it is disposed only when an image was loaded.
        If wallpaperStyle >= 0 Then A_Image.Dispose()

        Dim f As Font = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Pixel)
        Dim backColor As Brush = New SolidBrush(Color.FromArgb(128, 0, 0, 0))
        Dim forecolor As Brush = New SolidBrush(Color.FromArgb(128, 255, 255, 255))
        g.TextRenderingHint = TextRenderingHint.ClearTypeGridFit
        ' A half-transparent black copy drawn one pixel down and right acts as a shadow under the
        ' half-transparent white text drawn next.
        g.DrawString(htmlwallpaper, f, backColor, screen_width - X_Offset + 1, 5 + 1)
        g.DrawString(htmlwallpaper, f, forecolor, screen_width - X_Offset, 5)
        g.Dispose()
        f.Dispose()
        backColor.Dispose()
        forecolor.Dispose()

        Dim myfilename As String = IO.Path.Combine(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "SOSOS.bmp") ' GDI+ saves by the path as given, which must use the platform's separator.
        b.Save(myfilename, System.Drawing.Imaging.ImageFormat.Bmp)
        b.Dispose()

        ' Applies the saved bitmap as the wallpaper, updates the user profile and broadcasts the
        ' change to running windows.
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, myfilename, SPIF_UPDATEINIFILE Or SPIF_SENDWININICHANGE)

        Key = r.OpenSubKey("Control Panel\Desktop", True)
        ' Puts the path read earlier back into the registry, so the next call renders from the
        ' original image rather than from the generated bitmap.
        Key.SetValue("Wallpaper", wallpaper)
        Key.Close()

    End Sub

    ''' <summary>
    ''' Builds one "Label: value" line per field, each ending in CRLF. Most fields come from the
    ''' first SOS row. The serial, BIOS, update and boot lines appear only when their tables have at
    ''' least one row, and only row 0 of each is read. A database null prints as an empty value.
    ''' </summary>
    Private Shared Function WallPaperText(ByVal ds As SOSOSDataSet) As String
        Dim sb As New System.Text.StringBuilder
        Dim dsRow As DataRow

        dsRow = ds.SOS(0)

        sb.Append("Name: " + dsRow.Item("PC_Name").ToString + vbCrLf)
        sb.Append("Domain: " + dsRow.Item("PC_Domain").ToString + vbCrLf)
        sb.Append("Model: " + dsRow.Item("PC_Model").ToString + vbCrLf)
        If ds.SystemInfo.Count > 0 Then
            sb.Append("Serial: " + ds.SystemInfo(0).Item("System_SerialNumber").ToString + vbCrLf)
        End If
        If ds.BIOS.Count > 0 Then
            sb.Append("BIOS_Version: " + ds.BIOS(0).Item("BIOS_Version").ToString + vbCrLf)
        End If
        sb.Append("User: " + dsRow.Item("UserName").ToString + vbCrLf)
        sb.Append("IsAdmin: " + dsRow.Item("IsAdmin").ToString + vbCrLf)
        sb.Append("Comment: " + dsRow.Item("PC_Comment").ToString + vbCrLf)
        sb.Append("Date: " + dsRow.Item("CurrentDate").ToString + vbCrLf)
        sb.Append("IP_Address: " + dsRow.Item("IP_Address").ToString + vbCrLf)
        sb.Append("DHCP: " + dsRow.Item("DHCP").ToString + vbCrLf)
        sb.Append("OS: " + dsRow.Item("OS").ToString + vbCrLf)
        sb.Append("CPU_Type: " + dsRow.Item("CPU_Type").ToString + vbCrLf)
        sb.Append("CPU_Speed: " + dsRow.Item("CPU_Speed").ToString + vbCrLf)
        sb.Append("Memory: " + dsRow.Item("Memory").ToString + vbCrLf)
        sb.Append("Disk_Size: " + dsRow.Item("Disk_Size").ToString + vbCrLf)
        sb.Append("Disk_Free: " + dsRow.Item("Disk_Free").ToString + vbCrLf)
        sb.Append("Install_Rev: " + dsRow.Item("Install_Rev").ToString + vbCrLf)
        sb.Append("Install_Date: " + dsRow.Item("Install_Date").ToString + vbCrLf)
        sb.Append("MSOffice_Version: " + dsRow.Item("MSOffice_Version").ToString + vbCrLf)
        sb.Append("IE_Version: " + dsRow.Item("IE_Version").ToString + vbCrLf)
        sb.Append("Virus_Version: " + dsRow.Item("Virus_Version").ToString + vbCrLf)
        sb.Append("Virus_Defs: " + dsRow.Item("Virus_Defs").ToString + vbCrLf)
        sb.Append("Virus_Scan: " + dsRow.Item("Virus_Scan").ToString + vbCrLf)
        If ds.AutoUpdate.Count > 0 Then
            sb.Append("LastQFE: " + ds.AutoUpdate(0).Item("AutoUpdate_LastQFE").ToString + vbCrLf)
            sb.Append("LastQFEDate: " + ds.AutoUpdate(0).Item("AutoUpdate_LastQFEDate").ToString + vbCrLf)
        End If
        If ds.PC.Count > 0 Then
            sb.Append("LastBoot: " + ds.PC(0).Item("PC_LastBoot").ToString + vbCrLf)
        End If
        Return sb.ToString
    End Function

End Class
