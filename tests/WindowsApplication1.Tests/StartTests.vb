Imports System.ComponentModel
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    Public Sub New()
        ' Display's constructor must run before the first form, whichever test class comes first.
        Display.Settle()
    End Sub

    <Fact>
    Public Sub MainWindowOpensWithItsFourTabsAndTheInfoText()
        Using form As New Form1
            form.Show()
            Dim tabs = CType(form.Controls.Find("TabControl1", True)(0), TabControl)
            Assert.Equal({"INFO", "SETUP", "VOLTAGE CONTROL", "SEQUENCING"}, tabs.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
            ' The expected text comes straight from Form1's resources.
            Dim info = New ComponentResourceManager(GetType(Form1)).GetString("INFO_RichTextBox.Text")
            Assert.Contains("VOLTAGE CONTROL", info)
            Assert.Equal(info, form.Controls.Find("INFO_RichTextBox", True)(0).Text)
        End Using
    End Sub

    ' Moves each bar to both ends as a user does: the bar takes the value, then raises Scroll.
    <Fact>
    Public Sub MovingADelayBarShowsItsDelayAtBothEnds()
        ' OnScroll is protected. Calling it raises Scroll, which setting Value alone does not.
        Dim onScroll = GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance)
        Using form As New Form1
            form.Show()
            For i = 1 To 7
                Dim bar = CType(form.Controls.Find("Delay_Scroll_" & i & "_HScB", True)(0), HScrollBar)
                Dim label = form.Controls.Find("Delay_Value_" & i & "_Lbl", True)(0)
                ' Each bar is moved to 255 and then to 0, which show 26.25mSec and 0.75mSec.
                For Each ending In {(255, "26.25mSec"), (0, "0.75mSec")}
                    bar.Value = ending.Item1
                    onScroll.Invoke(bar, {New ScrollEventArgs(ScrollEventType.ThumbPosition, ending.Item1)})
                    Assert.Equal(ending.Item2, label.Text)
                Next
            Next
        End Using
    End Sub

End Class
