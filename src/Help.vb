''' <summary>
''' Three buttons switch between help topics: each click shows one picture-and-label pair and hides
''' the other two, so exactly one topic is visible afterward.
''' </summary>
Public Class Help

    ''' <summary>
    ''' Button1 pairs PictureBox2 with Label1. Each handler sets all six controls, so whichever
    ''' topic was showing before is hidden.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        Label1.Visible = True
        Label2.Visible = False
        Label3.Visible = False

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PictureBox2.Visible = False
        PictureBox3.Visible = True
        PictureBox4.Visible = False
        Label1.Visible = False
        Label2.Visible = True
        Label3.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = True
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = True
    End Sub

  
End Class
