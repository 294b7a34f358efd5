Imports Xunit

' The form's tests share one thread at a time: Windows Forms under Mono wants no two at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test opens form1 from the build's output folder, which holds data\, as the program does.
''' </summary>
Public Class FormTests
    Implements IDisposable

    Private ReadOnly form As New form1()

    Public Sub New()
        ChDir(AppDomain.CurrentDomain.BaseDirectory)
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    <Fact>
    Public Sub WindowOpens()
        Assert.True(form.Visible)
        Assert.Equal("めざせ！パーフェクト", form.Text)
    End Sub

    <Fact>
    Public Sub ChoosingASubjectLoadsItsWorkbookWithSetOneInForce()
        form.kokugoRB.PerformClick()
        Assert.Equal("漢字の正しい読み方を選びましょう。", form.setumeiLbl.Text)
        Assert.Equal("5", form.mondaisaidailbl.Text)
        Assert.Equal("漢字の読み", form.ichiRB.Text)
        Assert.Equal("反対の言葉", form.niRB.Text)
        Assert.True(form.niRB.Visible)
        Assert.False(form.sanRB.Visible)

        ' A set chosen under the last subject gives way to set 1 of the next.
        form.niRB.PerformClick()
        form.shakaiRB.PerformClick()
        Assert.True(form.ichiRB.Checked)
        Assert.Equal("日本の地理について正しいものを選びましょう。", form.setumeiLbl.Text)
        Assert.False(form.niRB.Visible)
        form.Startbtn.PerformClick()
        Assert.Contains("日本の首都はどこ？", form.MondaiLbl.Text)
    End Sub
End Class
