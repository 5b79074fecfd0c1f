Imports System.ComponentModel
Imports System.Windows.Forms
Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithItsFourTabsAndTheInfoText()
        Using form As New Form1
            form.Show()
            Dim tabs = CType(form.Controls.Find("TabControl1", True)(0), TabControl)
            Assert.Equal({"INFO", "SETUP", "VOLTAGE CONTROL", "SEQUENCING"}, tabs.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
            Dim info = New ComponentResourceManager(GetType(Form1)).GetString("INFO_RichTextBox.Text")
            Assert.Contains("VOLTAGE CONTROL", info)
            Assert.Equal(info, form.Controls.Find("INFO_RichTextBox", True)(0).Text)
        End Using
    End Sub

End Class
