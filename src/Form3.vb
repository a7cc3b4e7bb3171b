' Loads an image from a relative path into a PictureBox created in code, places it at the form's
' top-left at 850 by 630, and closes on Button1.
Imports System
Public Class Form3
    Dim img As New PictureBox

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        img.Load("Pictures/TastaturbelegungListe.jpg")
        img.Parent = Me
        img.Left = 0
        img.Top = 0
        img.Height = 630
        img.Width = 850
        img.Show()

    End Sub

  
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
