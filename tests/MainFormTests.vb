Imports System.Linq
Imports Xunit

Public Class MainFormTests
    <Fact>
    Public Sub MainWindowHasItsTitleAndTabs()
        Using form As New MainForm()
            Assert.Equal("ChemMaths V11.0 - Unregistered", form.Text)
            ' Captions are compared in order, so renaming, adding or reordering any top-level tab
            ' page breaks this assertion.
            Assert.Equal({"Main Functions", "Equations", "Periodic Table", "Media", "Web", "Prosim", "ChemDesigner", "Graphs", "Nutrition", "Enumbers"},
                         form.tabmain.TabPages.Cast(Of Windows.Forms.TabPage)().Select(Function(p) p.Text).ToArray())
        End Using
    End Sub
End Class
