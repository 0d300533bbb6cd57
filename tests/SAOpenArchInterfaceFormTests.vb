Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' One class, so that the window's tests run one after another on one thread.
Public Class SAOpenArchInterfaceFormTests

    ' Shows the window as the program does, logged on to SA unless told otherwise.
    Private Shared Function Open(Optional logOn As Boolean = True) As SAOpenArchInterfaceForm
        Dim form As New SAOpenArchInterfaceForm()
        form.Show()
        If logOn Then ClickLogon(form, DialogResult.OK)
        Return form
    End Function

    ' Clicks Logon and answers the stand-in's logon dialog with the given result.
    Private Shared Sub ClickLogon(form As Form, answer As DialogResult)
        ' The logon dialog is modal, so the click below blocks inside ShowDialog; this Windows
        ' Forms timer still ticks there every 50 ms and closes each modal form with the given
        ' answer. Disposing the timer once the click returns stops it from answering any later
        ' dialog.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       ' OpenForms is copied first because setting DialogResult
                                       ' closes the form and changes the collection while it is
                                       ' being walked.
                                       For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If open.Modal Then open.DialogResult = answer
                                       Next
                                   End Sub
            timer.Start()
            Click(form, "Logon")
        End Using
    End Sub

    Private Shared Function Find(form As Form, name As String) As Control
        ' Searching all children finds boxes inside nested containers, and Single throws when the
        ' name matches no control or more than one.
        Return form.Controls.Find(name, True).Single()
    End Function

    Private Shared Sub Click(form As Form, name As String)
        ' PerformClick does nothing on a button that cannot be selected, such as a hidden or
        ' disabled one, so clicking a disabled button fails silently rather than throwing.
        DirectCast(Find(form, name), Button).PerformClick()
    End Sub

    Private Shared Sub Fill(form As Form, ParamArray nameThenText As String())
        ' Arguments come in name, text pairs, so Fill(form, "ptX", "4") sets only ptX; an odd
        ' count indexes past the end on the last name.
        For i As Integer = 0 To nameThenText.Length - 1 Step 2
            Find(form, nameThenText(i)).Text = nameThenText(i + 1)
        Next
    End Sub

    ' Clicks a button and returns the lines the stand-in wrote to SA.
    Private Shared Function Sent(form As Form, button As String) As String()
        ' Output is captured only for the click itself, and Finally restores the console even when
        ' the click throws.
        Dim saved As TextWriter = Console.Out
        Dim written As New StringWriter()
        Console.SetOut(written)
        Try
            Click(form, button)
        Finally
            Console.SetOut(saved)
        End Try
        ' Blank lines are dropped, so a click that writes nothing gives an empty array.
        Return written.ToString().Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ' Every text box and button but Logon and Close.
    Private Shared Function DataControls(form As Form) As IEnumerable(Of Control)
        ' Logon and CloseButton are left out because they are the controls that do not follow the
        ' logon state.
        Return AllControls(form).Where(
            Function(c) (TypeOf c Is TextBox OrElse TypeOf c Is Button) AndAlso c.Name <> "Logon" AndAlso c.Name <> "CloseButton")
    End Function

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        ' Each control is followed by all of its descendants, so controls inside panels or group
        ' boxes are included.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    <Fact>
    Public Sub StartsLoggedOffWithEmptyBuffers()
        Using form = Open(logOn:=False)
            Assert.Equal("SA Open Arch Interface", form.Text)
            ' The control's name is the failure message, so a failing case names the control that
            ' is still enabled.
            Assert.All(DataControls(form), Sub(c) Assert.False(c.Enabled, c.Name))
            Assert.True(Find(form, "Logon").Enabled)
            Assert.Equal("0", Find(form, "NumBufferPts").Text)
            Assert.Equal("0", Find(form, "NumBufferCldPts").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelledLogonCanBeRetriedAndOkEnablesTheDataControls()
        Using form = Open(logOn:=False)
            ClickLogon(form, DialogResult.Cancel)
            Assert.All(DataControls(form), Sub(c) Assert.False(c.Enabled, c.Name))
            Assert.True(Find(form, "Logon").Enabled)

            ClickLogon(form, DialogResult.OK)
            Assert.All(DataControls(form), Sub(c) Assert.True(c.Enabled, c.Name))
            Assert.False(Find(form, "Logon").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub PostedMeasurementsAreSentWithTheirNamesAndOffsets()
        Using form = Open()
            ' A box that is empty or not a number posts 0.0.
            Fill(form, "PtCollection", "C", "PtGroup", "G", "PtName", "P", "ptX", "1.5", "ptY", "2.5", "ptZ", "abc",
                 "ptXu", "0.1", "ptYu", "", "ptZu", "0.3", "ptOffset", "7")
            Click(form, "PostMeasToSA")
            Fill(form, "ptX", "4")
            Click(form, "PostMeasToSA")
            Assert.Equal("2", Find(form, "NumBufferPts").Text)

            ' Points are numbered from 1 in the order posted. The offset box fills both offsets,
            ' so 7 appears twice, and "abc" and the empty box give 0. Sending empties the buffer,
            ' so the second send writes nothing.
            Assert.Equal({"C::G::P1 1.5 2.5 0 0.1 0 0.3 7 7", "C::G::P2 4 2.5 0 0.1 0 0.3 7 7"}, Sent(form, "SendPtToSA"))
            Assert.Equal("0", Find(form, "NumBufferPts").Text)
            Assert.Empty(Sent(form, "SendPtToSA"))
        End Using
    End Sub

    <Fact>
    Public Sub ClearedPointsAreNotSent()
        Using form = Open()
            ' Posting with untouched boxes still adds one point to the buffer.
            Click(form, "PostMeasToSA")
            Click(form, "ClearPtBuffer")
            Assert.Equal("0", Find(form, "NumBufferPts").Text)
            Assert.Empty(Sent(form, "SendPtToSA"))
        End Using
    End Sub

    <Fact>
    Public Sub PostedCloudPointIsSentUnderItsCollectionAndName()
        Using form = Open()
            Fill(form, "CdCollection", "CC", "CdName", "Cloud", "cdX", "1", "cdY", "2", "cdZ", "3")
            Click(form, "PostCdPtToSA")
            Assert.Equal("1", Find(form, "NumBufferCldPts").Text)

            Assert.Equal({"CC::Cloud 1 points", "1 2 3"}, Sent(form, "SendCdPts"))
            Assert.Equal("0", Find(form, "NumBufferCldPts").Text)
        End Using
    End Sub

    <Fact>
    Public Sub RandomCloudAddsTenThousandPointsWithinTen()
        Using form = Open()
            Click(form, "MakeRandAddToBuffer")
            Assert.Equal("10000", Find(form, "NumBufferCldPts").Text)

            Dim lines = Sent(form, "SendCdPts")
            ' The collection and name boxes were left empty, so the header starts with "::".
            Assert.Equal(":: 10000 points", lines(0))
            ' Each line after the header holds three coordinates, so 10000 lines give 30000
            ' values.
            Dim coordinates = lines.Skip(1).SelectMany(Function(l) l.Split(" "c)).Select(Function(s) Double.Parse(s)).ToList()
            Assert.Equal(30000, coordinates.Count)
            ' The range is half-open: -10 may occur but 10 may not.
            Assert.All(coordinates, Sub(v) Assert.True(v >= -10.0 AndAlso v < 10.0, v.ToString()))
        End Using
    End Sub

    <Fact>
    Public Sub ClearedCloudIsNotSent()
        Using form = Open()
            Click(form, "PostCdPtToSA")
            Click(form, "ClearCldPtBuffer")
            Assert.Equal("0", Find(form, "NumBufferCldPts").Text)
            ' The header line is written even when the cloud is empty.
            Assert.Equal({":: 0 points"}, Sent(form, "SendCdPts"))
        End Using
    End Sub

    <Fact>
    Public Sub CloseEndsTheProgram()
        ' The program runs until its window is closed and disposed.
        Dim form = Open(logOn:=False)
        ' There is no Using block because closing the window must dispose it, and that disposal is
        ' what the assertion checks.
        Click(form, "CloseButton")
        Assert.True(form.IsDisposed)
    End Sub

End Class
