' Main window whose menu items open the other forms. Boot-from-ISO asks for an image file through
' a dialog kept in a field and passes the chosen path to Form3. The other handlers only show
' Form2, Form3 or Form4.
Imports System.IO

Public Class Form1

    ''' <summary>
    ''' One dialog is kept for the form's life, so its settings and last selection carry over
    ''' between clicks.
    ''' </summary>
    Dim fd As New OpenFileDialog
    Dim strFileName As String


    Private Sub FileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FileToolStripMenuItem.Click

    End Sub

    Private Sub PluginToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PluginToolStripMenuItem.Click
        ' A new Form2 is built on every click, so repeated clicks open separate windows.
        Dim f2 As New Form2()
        f2.Show()
    End Sub

    Private Sub OpenDVDBDROMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenDVDBDROMToolStripMenuItem.Click

    End Sub
    Private Sub BootDVDBDROOMNoXMBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BootDVDBDROOMNoXMBToolStripMenuItem.Click
        Dim f3 As New Form3()
        f3.Show()
    End Sub

    Private Sub BootFromISOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BootFromISOToolStripMenuItem.Click
        fd.Title = "Open File Dialog"
        fd.InitialDirectory = "C:\users\renbelix\desktop"
        fd.Filter = "Bin Image (*.bin*)|*.bin*|ISO Image (*.iso*)|*.iso*"
        ' FilterIndex is 1-based, so 2 preselects the ISO entry. Each entry lists only the files
        ' its label names.
        fd.FilterIndex = 2
        fd.RestoreDirectory = True

        ' If the dialog is cancelled, strFileName and Form3 keep their previous values.
        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strFileName = fd.FileName
            ' FileName is set before Show, so it already holds the path when the form appears.
            Form3.FileName = strFileName
            Form3.Show()
        End If
    End Sub

    Private Sub SaveDVDBDROMIMAGEToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ControllerToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ControllerToolStripMenuItem1.Click
        ' Form4's default instance is used here, unlike the Form2 handler, which creates a new
        ' instance each time.
        Form4.Show()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
