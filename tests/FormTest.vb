''' <summary>
''' Opens the program's main form in the folder of these tests, which is where the form keeps its
''' jump lists; the saved lists are removed before and after each test.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable
    Protected ReadOnly JumpListFile As String = Path.Combine(Application.StartupPath, "JumpLists.xml")
    Protected ReadOnly form As frmMain

    Protected Sub New()
        File.Delete(JumpListFile)
        form = StartForm()
    End Sub

    Protected Shared Function StartForm() As frmMain
        Dim started As New frmMain()
        started.Show()
        Return started
    End Function

    Protected Shared Function CellTexts(ByVal node As DevComponents.AdvTree.Node) As String()
        Return node.Cells.Select(Function(cell) cell.Text).ToArray()
    End Function

    Protected Shared Function Titles(ByVal nodes As DevComponents.AdvTree.NodeCollection) As String()
        Return nodes.Select(Function(node) node.Text).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        File.Delete(JumpListFile)
    End Sub
End Class
