Imports System.IO

''' <summary>
''' A window for reading a log file. Each time it opens it shows the current log, and the user can
''' pick another file.
''' </summary>
Public Class frmLOGVIEW

    Private Sub frmLOGVIEW_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Each opening shows the current log file, when one is set
        If Me.Visible And PELTABEXLogging.LogFileName <> "" Then
            ShowLogFile(PELTABEXLogging.LogFileName)
        End If
    End Sub

    ''' <summary>
    ''' The label shows the name even when reading fails, and the failure text fills the box instead
    ''' of an exception being raised.
    ''' </summary>
    Private Sub ShowLogFile(ByVal fileName As String)
        lblFILENAME.Text = fileName
        Try
            txtLOG.Lines = File.ReadAllLines(fileName)
        Catch ex As Exception
            txtLOG.Text = "The log file could not be read." & vbCrLf & ex.Message
        End Try
    End Sub

    Private Sub btnOPEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOPEN.Click
        ' This is the same folder GetLogFile uses when it is given no folder.
        openDIALOG.InitialDirectory = Application.StartupPath & "\Log files\"
        If openDIALOG.ShowDialog() = DialogResult.OK Then
            ShowLogFile(openDIALOG.FileName)
        End If
    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        Me.Hide()
    End Sub

End Class
