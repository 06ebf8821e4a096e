' Shows four links that each open a fixed web address, plus a button that closes the form.
' Importing Process lets each link handler call its shared Start method unqualified, passing the
' address as the thing to start.
Imports System.Diagnostics.Process
Public Class Form3
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Start launches the address without waiting, and its return value is not used.
        Start("https://www.vendor-site.example/index.html")
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Start("https://video.vendor-site.example/channel")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Start("https://photos.vendor-site.example/profile")
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Start("https://downloads.vendor-site.example/app.zip")
    End Sub

    Private Sub Form3_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closing here has the same effect as closing the window any other way, because the
        ' FormClosing handler does nothing.
        Me.Close()
    End Sub
End Class
