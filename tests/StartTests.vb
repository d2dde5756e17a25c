''' <summary>
''' Checks what the form builds on opening: the title's version suffix, the tree's five columns
''' inside Panel1, thirteen command items from add group to remove all, the edit fields inside their
''' group box and the allowable number box on the status bar.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub OpensWithItsControlsJoined()
        Assert.EndsWith(" 1.0", form.Text)
        Assert.Same(form.Panel1, form.AdvTree1.Parent)
        Assert.Equal({"Title:", "Path:", "Parameter", "Icon location", "icon index"},
                     form.AdvTree1.Columns.Cast(Of ColumnHeader)().Select(Function(column) column.Text))
        Assert.Equal(13, form.itpCommand.Items.Count)
        Assert.Same(form.biAddGroup, form.itpCommand.Items(0))
        Assert.Same(form.biRemoveAll, form.itpCommand.Items(12))
        For Each field As Control In {form.txbTitle, form.txbPath, form.txbParameter, form.btnEditFindPath, form.btnChangeIcon}
            Assert.Same(form.GBEdit, field.Parent)
        Next
        Assert.Same(form.BarStatus, form.nudTotalAllowNumber.Parent)
        Assert.Equal("Default", form.lbiJumpListName.Text)
    End Sub

End Class
