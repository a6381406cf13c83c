' Lets the user draw a signature on an ink surface hosted in ElementHost1 and saves it as a GIF to
' a path taken from the command line. Load reads the target path and an optional flag that turns
' on the MitZeit view, then docks the form to the bottom-right corner. frm_CtlsVisible rearranges
' the layout whenever MitZeit changes or the ink is cleared. The OK button and the OK menu item
' both call SaveImage and then close the form; Beenden closes without saving.
Imports System.Windows.Media.Imaging
Imports System.IO

Public Class frm_Signature
    Dim _File As String
    Private Sub frm_Signature_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Fenster_UntenRechts()

        Try
            Dim Para() As String
            ' Para(0) is the program path, so the file path is Para(1). If no file argument is
            ' given, Para(1) throws and the catch falls back to the Temp folder name.
            Para = System.Environment.GetCommandLineArgs
            If Para.Count > 0 Then
                _File = Para(1)
            End If

            If Para.Count > 1 Then
                ' The string is compared with 1 by implicit conversion. With only a file argument,
                ' reading Para(2) throws, but the catch keeps _File because it is already set.
                If Para(2) = 1 Then
                    MitZeit.Checked = True
                    frm_CtlsVisible()
                End If
            End If

        Catch ex As Exception
            If _File = "" Then
                _File = getTempName() & "Unterschrift1.gif"
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns the Temp folder beside the startup folder's parent, so a startup folder ...\App\bin
    ''' gives ...\App\Temp\. On failure it returns "", and the fallback becomes a bare file name
    ''' resolved against the current directory.
    ''' </summary>
    Private Function getTempName() As String
        Try
            Dim FI As DirectoryInfo
            Dim FI2 As DirectoryInfo

            FI = New DirectoryInfo(Application.StartupPath)
            FI2 = New DirectoryInfo(FI.Parent.FullName)

            Return FI2.ToString & "\Temp\"
        Catch ex As Exception
            Return ""
        End Try

    End Function

    Private Sub MitZeit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MitZeit.CheckedChanged
        Try
            frm_CtlsVisible()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' In both layouts the ink host ends at y 205: 30 + 175 when the labels and pictures are shown,
    ''' and 80 + 125 when they are hidden.
    ''' </summary>
    Private Sub frm_CtlsVisible()
        Dim bol As Boolean
        Try
            If MitZeit.Checked Then
                bol = True

                ElementHost1.Location = New Point(5, 30)
                ElementHost1.Height = 175
            Else
                bol = False
                ElementHost1.Location = New Point(5, 80)
                ElementHost1.Height = 125
            End If

            Label1.Visible = bol
            Label2.Visible = bol
            Label3.Visible = bol
            Label4.Visible = bol

            PictureBox1.Visible = bol
            PictureBox2.Visible = bol
        Catch ex As Exception

        End Try

    End Sub


    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Try
            Ink1.Ink1.Strokes.Clear()
            frm_CtlsVisible()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The layout transform is removed and the control is measured and arranged at the host's size,
    ''' so the bitmap covers the full visible area at 96 DPI. The transform is restored only when
    ''' the save succeeds; any exception is rethrown to the caller, which shows it.
    ''' </summary>
    Private Sub SaveImage()
        Try
            Dim oTransform = Ink1.LayoutTransform
            Ink1.LayoutTransform = Nothing
            Dim sz = New System.Windows.Size(ElementHost1.Width, ElementHost1.Height)
            Ink1.Measure(sz)
            Ink1.Arrange(New System.Windows.Rect(sz))

            Dim target As New System.Windows.Media.Imaging.RenderTargetBitmap(CInt(Ink1.ActualWidth), CInt(Ink1.ActualHeight), 96, 96, System.Windows.Media.PixelFormats.Default)
            target.Render(Ink1)

            ' Any earlier file at the path is removed before FileMode.Create writes the new GIF.
            File.Delete(_File)

            Using stream As FileStream = New FileStream(_File, FileMode.Create)

                Dim encoder As New GifBitmapEncoder
                encoder.Frames.Add(BitmapFrame.Create(target))
                encoder.Save(stream)
            End Using

            Ink1.LayoutTransform = oTransform

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            SaveImage()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Screen.Bounds includes the taskbar area, so the window is placed at the bottom of the full
    ''' screen.
    ''' </summary>
    Private Sub Fenster_UntenRechts()
        Try
            ' The first entry of AllScreens is used.
            Dim screen As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens(0)
            Dim Breite As Integer = screen.Bounds.Width
            Dim Hoehe As Integer = screen.Bounds.Height
            Me.Left = Breite - Me.Width
            Me.Top = Hoehe - Me.Height

        Catch ex As Exception
        End Try
    End Sub
    Private Sub Fenster_UntenLinks()
        Try
            Dim screen As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens(0)
            Dim Hoehe As Integer = screen.Bounds.Height
            Me.Left = 0
            Me.Top = Hoehe - Me.Height

        Catch ex As Exception
        End Try
    End Sub

    Private Sub FensterNachLinksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FensterNachLinksToolStripMenuItem.Click
        Fenster_UntenLinks()
    End Sub

    Private Sub FensterNachRechtsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FensterNachRechtsToolStripMenuItem.Click
        Fenster_UntenRechts()
    End Sub

    Private Sub OKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKToolStripMenuItem.Click
        Try
            SaveImage()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
