' Form whose close button hides it rather than disposing it, and whose help button opens a topic
' in the help file set on frmMAIN's HelpProvider1.
Option Strict On
Public Class frmMISC
    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint
    End Sub

    Private Sub btnCLOSE_Click(sender As Object, e As EventArgs) Handles btnCLOSE.Click
       
        ' Hiding keeps this form instance and its control values alive, so it can be shown again
        ' without being recreated.
        Me.Hide()


    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The help file path is read from frmMAIN's HelpProvider1 at each click, and TopicId
        ' navigation opens topic 150 within it.
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "150")
       
    End Sub

    Private Sub frmMISC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        

    End Sub

  
   
    Private Sub frmMISC_ResizeBegin(sender As Object, e As EventArgs) Handles Me.ResizeBegin
      
    End Sub

    Private Sub txtCURRENTSP_TextChanged(sender As Object, e As EventArgs) 
        
    End Sub

    Private Sub txtOP2TYPE_Click(sender As Object, e As EventArgs) Handles txtOP2TYPE.Click
      
    End Sub

    Private Sub txtAL2TYPE_Click(sender As Object, e As EventArgs) Handles txtAL2TYPE.Click
        
    End Sub


    Private Sub txtFIRMWARE_Click(sender As Object, e As EventArgs) Handles txtFIRMWARE.Click
        
    End Sub

    Private Sub txtCALERR_Click(sender As Object, e As EventArgs) Handles txtCALERR.Click
      
    End Sub
End Class
