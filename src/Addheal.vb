Public Class Addheal

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    ''' <summary>
    ''' Adds "name, ammo, decay, lifestealmax" to the heal tool list and to heallist.txt beside the
    ''' executable, the order that the heal tool select button reads.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim mypath As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath)
        Dim filepath As String = System.IO.Path.Combine(mypath, "heallist.txt")
        Dim entry As String = nam.Text + ", " + weaammo.Value.ToString + ", " + weapde.Value.ToString + ", " + lifesteal.Value.ToString
        [From].healtool.Items.Add(entry)

        ' A line break goes before the entry only if the file already has lines, so an empty file
        ' gets no blank first line. The file must already exist.
        If System.IO.File.ReadAllLines(filepath).Length > 0 Then
            System.IO.File.AppendAllText(filepath, vbCrLf + entry)
        Else
            System.IO.File.AppendAllText(filepath, entry)
        End If
        Close()
    End Sub

End Class
