''' <summary>
''' Splash window that asks Windows for a drop shadow on NT 5.1 or later by adding a class style at
''' window creation, and swaps its background picture when PictureBox1 is double-clicked.
''' </summary>
Public NotInheritable Class Splash

#Region "Constants"
    Private Const CS_DROPSHADOW As Integer = &H20000
#End Region

#Region "Overrides"
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams
            cp = MyBase.CreateParams
            If DropShadowSupported Then
                ' Class styles are read only when the window is created, so the bit must be set
                ' here.
                cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            End If
            Return cp
        End Get
    End Property
#End Region

#Region "Properties"
    Public Shared ReadOnly Property IsWindowsXPOrAbove() As Boolean
        Get
            Dim OS As OperatingSystem = Environment.OSVersion
            ' Example: version 5.1 compares equal (0) and passes, while 5.0 compares as -1 and
            ' fails.
            Return ((OS.Platform = PlatformID.Win32NT) AndAlso
                (OS.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0))
        End Get
    End Property
    Public Shared ReadOnly Property DropShadowSupported() As Boolean
        Get
            Return IsWindowsXPOrAbove
        End Get
    End Property
#End Region

    Private Sub PictureBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick

        ' My.Resources hands out a new Bitmap on each read, so it is shown as it is, and the picture
        ' it replaces is released.
        Dim oldImage As Image = BackgroundImage
        BackgroundImage = My.Resources.about_sw
        oldImage.Dispose()
    End Sub
End Class
