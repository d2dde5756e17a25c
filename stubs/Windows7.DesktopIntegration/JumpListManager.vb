' Stand-in for Windows7.DesktopIntegration's jump list manager. The Windows 7 taskbar is a host
' these machines lack: the manager keeps what the program hands it and, when the program applies
' the list with Refresh, writes the categories and their items to standard output.

''' <summary>One entry of a jump list: a shortcut to a path with its arguments and icon.</summary>
Public Class ShellLink
    Public Property Title As String
    Public Property Path As String
    Public Property Arguments As String
    Public Property IconLocation As String
    Public Property IconIndex As Integer
    Public Property Category As String
End Class

Public Class JumpListManager
    Private ReadOnly appId As String
    Private ReadOnly tasks As New List(Of ShellLink)
    Private ReadOnly destinations As New List(Of ShellLink)

    Public Sub New(ByVal appId As String)
        Me.appId = appId
    End Sub

    Public Sub AddUserTask(ByVal task As ShellLink)
        tasks.Add(task)
    End Sub

    ''' <summary>Adds an entry to the custom category that its Category names.</summary>
    Public Sub AddCustomDestination(ByVal destination As ShellLink)
        destinations.Add(destination)
    End Sub

    Public Sub ClearAllUserTasks()
        tasks.Clear()
    End Sub

    Public Sub ClearCustomDestinations()
        destinations.Clear()
    End Sub

    Public Sub Refresh()
        Console.WriteLine("Jump list of " & appId)
        For Each category In destinations.GroupBy(Function(link) link.Category)
            WriteCategory(category.Key, category)
        Next
        WriteCategory("Tasks", tasks)
    End Sub

    Private Sub WriteCategory(ByVal name As String, ByVal links As IEnumerable(Of ShellLink))
        Console.WriteLine("[" & name & "]")
        For Each link In links
            Console.WriteLine("  " & link.Title & " = " & link.Path & " " & link.Arguments & " (icon " & link.IconLocation & "," & link.IconIndex & ")")
        Next
    End Sub
End Class
