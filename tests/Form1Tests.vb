Imports i8172W_vbDemo
Imports i8172W_vbDemo.XPAC_IO

' All tests share the one stand-in library, so they live in one class and run one at a time.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Ctl(Of T As Control)(name As String) As T
        Return DirectCast(form.Controls(name), T)
    End Function

    Private Sub Choose(combo As String, index As Integer)
        Ctl(Of ComboBox)(combo).SelectedIndex = index
    End Sub

    Private Function Click(button As String, Optional input As String = Nothing, Optional text As String = Nothing, Optional output As String = Nothing) As String
        If input IsNot Nothing Then Ctl(Of TextBox)(input).Text = text
        Ctl(Of Button)(button).PerformClick()
        Return If(output Is Nothing, Nothing, Ctl(Of TextBox)(output).Text)
    End Function

    ' Bad input brings up the error box; a timer closes it, as a user's OK would.
    Private Sub ClickPastError(button As String, input As String, text As String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub() Application.OpenForms(Application.OpenForms.Count - 1).Close()
            timer.Start()
            Click(button, input, text)
        End Using
    End Sub

    ' Text written by one button reads back through the other; bad text then changes nothing.
    Private Sub AssertReadsBack(write As String, input As String, text As String, read As String, output As String, expected As String, badText As String)
        Click(write, input, text)
        Assert.Equal(expected, Click(read, output:=output))
        ClickPastError(write, input, badText)
        Assert.Equal(expected, Click(read, output:=output))
    End Sub

    <Fact>
    Public Sub Start_SelectsDefaultsAndInitialisesSlot1()
        ' Written before Load, so only Load's Initial(1) clears it.
        i8172W.WriteDOGroup(1, 0, 1, &H77UI)
        form.Show()
        For Each pair In {"cbbSlot=1", "cbbPort=0", "cbbDOgroup=0", "cbbDIgroup=9", "cbbAOgroup=0", "cbbAIgroup=8", "cbbDIOgroup=0 (or 8)", "cbbAIChannel=0", "cbbAOChannel=0"}
            Dim parts = pair.Split("="c)
            Assert.Equal(parts(1), form.Controls(parts(0)).Text)
        Next
        Assert.Equal("0", Click("button2", output:="tbDI"))
        ' DO group 1 is what the DI list shows as "9".
        Choose("cbbDOgroup", 1)
        Click("button1", "tbDO", "3C")
        Assert.Equal("3C", Click("button2", output:="tbDI"))
    End Sub

    <Fact>
    Public Sub ChooseSlot_InitialisesThatSlotAndButtonsUseSlotAndPort()
        form.Show()
        Click("button1", "tbDO", "12AB")
        Choose("cbbSlot", 2)
        Choose("cbbPort", 1)
        Choose("cbbDIgroup", 0)
        Click("button1", "tbDO", "5A")
        Assert.Equal("5A", Click("button2", output:="tbDI"))
        Choose("cbbPort", 0)
        Assert.Equal("0", Click("button2", output:="tbDI"))
        Choose("cbbSlot", 0)
        Assert.Equal("0", Click("button2", output:="tbDI"))
    End Sub

    <Fact>
    Public Sub WriteDOGroup_ReadsBackFromDIGroup8()
        form.Show()
        Choose("cbbDIgroup", 0)
        AssertReadsBack("button1", "tbDO", "12AB", "button2", "tbDI", "12AB", "0xFF")
    End Sub

    <Fact>
    Public Sub WriteAOFloat_ReadsBackFromAI()
        form.Show()
        AssertReadsBack("button3", "tbAO", "5.0", "button4", "tbAI", "5.002443", "")
    End Sub

    <Fact>
    Public Sub WriteDOGroupInDIO_ReadsBackFromDIO()
        form.Show()
        AssertReadsBack("button6", "tbDOinDIO", "A5", "button5", "tbDIinDIO", "A5", "zz")
    End Sub
End Class
