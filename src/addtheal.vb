' Adds a comma-separated line of the name text and two numeric inputs to the healttool list on
' [From], appends the same line to healtlist.txt beside the executable, then closes.
Imports System.IO

Public Class addtheal

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        Dim mypath As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath)
        Dim filename As String = "healtlist.txt"

        Dim filepath As String
        filepath = System.IO.Path.Combine(mypath, filename)
        [From].healttool.Items.Add(nam.Text + ", " + weaammo.Value.ToString + ", " + weapde.Value.ToString)

        ' ReadAllLines throws if the file is missing; a leading newline is written only when the
        ' file already has lines, so entries stay one per line.
        If System.IO.File.ReadAllLines(filepath).Length > 0 Then
            File.AppendAllText(filepath, vbCrLf + nam.Text + ", " + weaammo.Value.ToString + ", " + weapde.Value.ToString)

        Else
            File.AppendAllText(filepath, nam.Text + ", " + weaammo.Value.ToString + ", " + weapde.Value.ToString)
        End If
        Close()
    End Sub


End Class
