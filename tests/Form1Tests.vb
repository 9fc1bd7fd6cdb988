' Drives the real Form1, shown as Main shows it. A timer of the test closes each message box
' that comes up and keeps its caption.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Captions of closed message boxes, in the order they were closed; the start-up message lands
    ''' first, so later tests read index 1.
    ''' </summary>
    Private ReadOnly captions As New List(Of String)
    ''' <summary>
    ''' Ticks only while messages are pumped, either by Pump or by a message box's own modal loop.
    ''' </summary>
    Private WithEvents closer As New Timer With {.Interval = 50, .Enabled = True}
    Private ReadOnly form As New SmartDeviceApplication2.Form1

    Public Sub New()
        form.Show()
    End Sub

    Private Sub closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closer.Tick
        ' Closes at most one extra form per tick and leaves the loop at once, so OpenForms is
        ' never enumerated after it changes.
        For Each box As Form In Application.OpenForms
            If box IsNot form Then
                captions.Add(box.Text)
                box.Close()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Gives up silently after 10 seconds, leaving the next assertion to report the failure.
    ''' </summary>
    Private Sub Pump(ByVal done As Func(Of Boolean))
        Dim limit = Now.AddSeconds(10)
        While Not done() AndAlso Now < limit
            Application.DoEvents()
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        form.Dispose()
    End Sub

    <Fact>
    Public Sub StartShowsTheStartUpMessage()
        Assert.Equal({"ラーメンタイマー PocketPC Edition"}, captions)
    End Sub

    <Fact>
    Public Sub TimerStartCountsTheSecondsDown()
        ' Three minutes gives 180 seconds, and one tick later the shown count drops to 179.
        form.min.SelectedItem = "3"
        form.start.PerformClick()
        Assert.Equal(180, form.ct.Maximum)
        Assert.Equal("180", form.time.Text)
        Assert.Equal(0, form.ct.Value)
        Assert.True(form.Timer.Enabled)
        Pump(Function() form.ct.Value > 0)
        Assert.Equal("179", form.time.Text)
    End Sub

    <Fact>
    Public Sub TimeUpStopsTheTimerAndTellsSo()
        form.min.SelectedItem = "1"
        ' A 5 ms interval runs the 60 seconds out quickly.
        form.Timer.Interval = 5
        form.start.PerformClick()
        Pump(Function() captions.Count = 2)
        Assert.Equal("0", form.time.Text)
        Assert.False(form.Timer.Enabled)
        Assert.Equal("ラーメンタイマー", captions(1))
    End Sub

    <Fact>
    Public Sub EmptyMinutesIsAnError()
        form.start.PerformClick()
        Assert.Equal("エラー", captions(1))
        Assert.False(form.Timer.Enabled)
    End Sub

    <Fact>
    Public Sub MenuEndsTheProgram()
        form.MenuItem2.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
