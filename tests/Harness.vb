<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows the tracker's main window through its default instance, as the program and its dialogs
''' reach it, and plays the game's part by appending lines to the chat log that it follows.
''' </summary>
Public MustInherit Class Harness
    Implements IDisposable

    Protected Shared ReadOnly ListDir As String = Path.GetDirectoryName(Application.ExecutablePath)
    ' The start handler builds this path from My.User.Name, which follows the principal set below.
    Protected Const LogPath As String = "C:\Users\tester\Documents\Entropia Universe\chat.log"
    Protected Main As From

    Protected Sub New()
        Thread.CurrentPrincipal = New GenericPrincipal(New GenericIdentity("tester"), Nothing)
        For Each holder In {GetType(Runing), GetType(Setupone), GetType(Setuptwo), GetType(Killonec), GetType(Killtwoc)}
            For Each field In holder.GetFields()
                field.SetValue(Nothing, If(field.FieldType.IsValueType, Activator.CreateInstance(field.FieldType), Nothing))
            Next
        Next
        Runing.update = True
        For Each list In {"gunlist.txt", "attlist.txt", "amplist.txt", "heallist.txt", "healtlist.txt"}
            File.Delete(Path.Combine(ListDir, list))
        Next
        File.WriteAllText(LogPath, "")
    End Sub

    ''' <summary>The program's default instances of its forms, one set for each thread.</summary>
    Friend Shared ReadOnly Property Forms As realtimemon.My.MyProject.MyForms
        Get
            Return realtimemon.My.MyProject.Forms
        End Get
    End Property

    Protected Function Open() As From
        Main = Forms.From
        Main.Show()
        Application.DoEvents()
        Return Main
    End Function

    ''' <summary>Appends chat lines, each with a date and time in front, in one write.</summary>
    Protected Sub Chat(ParamArray lines As String())
        File.AppendAllText(LogPath, String.Concat(lines.Select(Function(l) Date.Now.ToString("yyyy-MM-dd HH:mm:ss ") & l & vbLf)))
    End Sub

    ''' <summary>Starts tracking with a line already in the log, and waits until the reader has passed it.</summary>
    Protected Sub StartTracking()
        Chat("[System] [] You inflicted 99.0 points of damage")
        Main.start.PerformClick()
        WaitUntil(Function() Runing.File_index = 0)
    End Sub

    Protected Sub WaitUntil(condition As Func(Of Boolean), Optional seconds As Integer = 10)
        Dim limit = Date.Now.AddSeconds(seconds)
        While Not condition() AndAlso Date.Now < limit
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Waits for the boxes to show what is expected, then compares them.</summary>
    Protected Sub Shows(expected As String(), actual As Func(Of String()))
        WaitUntil(Function() actual().SequenceEqual(expected))
        Assert.Equal(expected, actual())
    End Sub

    Protected Shared Function Items(box As ComboBox) As String()
        Return box.Items.Cast(Of String)().ToArray()
    End Function

    Protected Shared Function Lines(list As String) As String()
        Return File.ReadAllLines(Path.Combine(ListDir, list))
    End Function

    Protected Sub Pick(box As ComboBox, item As String, selectButton As Button)
        box.Items.Add(item)
        box.SelectedItem = item
        selectButton.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Main IsNot Nothing Then Main.Close()
        File.Delete(LogPath)
    End Sub
End Class
