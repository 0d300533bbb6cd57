' A form drives an embedded ActiveX instrument control, building point measurements and cloud
' points from text boxes and buffering them in the control. A logon through the control must
' succeed first: every input starts disabled and is enabled only when the logon dialog returns
' True. Points are added one by one (or in a random batch) to the control's buffers, then sent as
' a named batch and cleared. The two counters are kept locally in step with each add, send and
' clear, and are never read back from the control.
Imports System.Windows.Forms


Public Class SAOpenArchInterfaceForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Local tallies of points added to the measurement and cloud buffers since their last send or
    ''' clear; they drive the count labels.
    ''' </summary>
    Dim nPts, nCloudPts As Integer

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Starts disconnected, so no buffer or send button can be used before a successful logon.
        SetControls(False)

        'Add any initialization after the InitializeComponent() call

        nPts = 0
        nCloudPts = 0
        Call UpdateBufferCountLabels()

    End Sub

#End Region

    Private Sub AxSAOpenInst1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxSAOpenInst1.Enter

    End Sub

    Private Sub Logon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Logon.Click

        ' The dialog's Boolean result is passed straight to SetControls; a False result keeps
        ' inputs disabled and Logon enabled for another try.
        SetControls(AxSAOpenInst1.PopLogonDialog())   ' connect to Survey Analyst, set appropriate controls to disabled

    End Sub

    Private Sub SendPtToSA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SendPtToSA.Click

        ' variables
        Dim offset As Double
        ' Unparsable offset text becomes 0, and the same offset is passed as both of the last two
        ' arguments.
        Call GetValue(offset, ptOffset.Text)

        ' send current batch of data in traverse buffer to SA
        AxSAOpenInst1.SendMeasurements(PtCollection.Text, PtGroup.Text, PtName.Text, offset, offset)
        ' clear measurement buffer. 
        AxSAOpenInst1.ClearMeasurements()

        ' reset point acquisition counter
        nPts = 0
        ' Zeroed after ClearMeasurements so the label matches the emptied buffer.
        Call UpdateBufferCountLabels()

    End Sub


    Private Sub SendCdPt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SendCdPts.Click

        ' Sends the whole cloud buffer, then clears it so the next batch starts empty.
        AxSAOpenInst1.SendCloud(CdName.Text, CdCollection.Text)
        AxSAOpenInst1.ClearCloud()
        nCloudPts = 0   ' reset counter
        Call UpdateBufferCountLabels()

    End Sub

    Private Sub SetControls(ByVal connectedToSA As Boolean)

        SendPtToSA.Enabled = connectedToSA
        PtCollection.Enabled = connectedToSA
        PtGroup.Enabled = connectedToSA
        PtName.Enabled = connectedToSA
        ptX.Enabled = connectedToSA
        ptY.Enabled = connectedToSA
        ptZ.Enabled = connectedToSA
        ptXu.Enabled = connectedToSA
        ptYu.Enabled = connectedToSA
        ptZu.Enabled = connectedToSA
        ptOffset.Enabled = connectedToSA
        ClearPtBuffer.Enabled = connectedToSA
        MakeRandAddToBuffer.Enabled = connectedToSA
        PostMeasToSA.Enabled = connectedToSA
        cdX.Enabled = connectedToSA
        cdY.Enabled = connectedToSA
        cdZ.Enabled = connectedToSA
        CdName.Enabled = connectedToSA
        CdCollection.Enabled = connectedToSA
        ClearCldPtBuffer.Enabled = connectedToSA
        PostCdPtToSA.Enabled = connectedToSA
        SendCdPts.Enabled = connectedToSA


        ' Logon is the inverse of the other controls, so a connected session cannot open the
        ' dialog again.
        If (connectedToSA = True) Then
            Logon.Enabled = False
        Else
            Logon.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Callers must pass arguments in x, y, z, then uncertainty order; PostMeasToSA declares them
    ''' in another order but passes them correctly.
    ''' </summary>
    Private Sub GetPointData(ByRef x As Double, ByRef y As Double, ByRef z As Double, ByRef xU As Double, ByRef yU As Double, ByRef zU As Double)

        Call GetValue(x, ptX.Text)
        Call GetValue(y, ptY.Text)
        Call GetValue(z, ptZ.Text)
        Call GetValue(xU, ptXu.Text)
        Call GetValue(yU, ptYu.Text)
        Call GetValue(zU, ptZu.Text)

    End Sub

    Private Sub GetCloudPointData(ByRef x As Double, ByRef y As Double, ByRef z As Double)

        Call GetValue(x, cdX.Text)
        Call GetValue(y, cdY.Text)
        Call GetValue(z, cdZ.Text)

    End Sub

    Private Sub GetValue(ByRef x As Double, ByRef s As String)

        Try : x = Convert.ToDouble(s)
        Catch ex As System.FormatException : x = 0.0
        End Try

    End Sub

    Private Sub ClearPtData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearPtBuffer.Click

        nPts = 0
        Call UpdateBufferCountLabels()

        AxSAOpenInst1.ClearMeasurements()

        Me.Update()

    End Sub


    Private Sub UpdateBufferCountLabels()
        ' Shows the local counters, not a count queried from the control.
        NumBufferPts.Text = Convert.ToString(nPts)
        NumBufferCldPts.Text = Convert.ToString(nCloudPts)
        Me.Update()
    End Sub


    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        Me.Close()

    End Sub

    Private Sub PostMeasToSA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostMeasToSA.Click

        Dim ptx, ptxu, pty, ptyu, ptz, ptzu As Double
        Call GetPointData(ptx, pty, ptz, ptxu, ptyu, ptzu)

        AxSAOpenInst1.AddMeasurement(ptx, pty, ptz, ptxu, ptyu, ptzu)
        ' Incremented only after AddMeasurement returns, so an exception there leaves the count
        ' unchanged.
        nPts = nPts + 1
        Call UpdateBufferCountLabels()

    End Sub

    Private Sub ClearCldPtBuffer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearCldPtBuffer.Click

        nCloudPts = 0
        Call UpdateBufferCountLabels()

        AxSAOpenInst1.ClearCloud()
        Me.Update()

    End Sub

    Private Sub PostCdPtToSA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostCdPtToSA.Click

        Dim ptx, pty, ptz As Double
        Call GetCloudPointData(ptx, pty, ptz)

        AxSAOpenInst1.AddCloudPoint(ptx, pty, ptz)
        nCloudPts = nCloudPts + 1
        Call UpdateBufferCountLabels()

    End Sub

    Private Sub MakeRandAddToBuffer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MakeRandAddToBuffer.Click

        'this routine creates a random set of data points, and adds it to the cloud buffer in SA
        'these aren't real data points, but they can be operated on (saved, blanked, colorized, etc)
        Dim i As Integer
        i = 0

        Dim nAdd As Integer
        nAdd = 10000            'amount of data to add
        Dim r As New Random

        Dim ptx, DiffX, maxx As Double
        Dim minx As Double = -10.0
        Dim pty, DiffY, maxy As Double
        Dim miny As Double = -10.0
        Dim ptz, DiffZ, maxz As Double
        Dim minz As Double = -10.0
        maxx = 10.0
        maxy = 10.0
        maxz = 10.0

        ' Each NextDouble value in [0, 1) is scaled linearly into [-10, 10); for example 0.25
        ' gives -10 + 20 * 0.25 = -5.
        For i = 1 To nAdd
            ptx = r.NextDouble()
            pty = r.NextDouble()
            ptz = r.NextDouble()

            DiffX = maxx - minx
            DiffY = maxy - miny
            DiffZ = maxz - minz

            DiffX *= ptx
            DiffY *= pty
            DiffZ *= ptz

            ptx = minx + DiffX
            pty = miny + DiffY
            ptz = minz + DiffZ

            ' put point in the buffer
            AxSAOpenInst1.AddCloudPoint(ptx, pty, ptz)
            ' The label is not refreshed inside the loop, so the count display changes only once,
            ' after all 10000 points are added.
            nCloudPts = nCloudPts + 1

        Next

        Call UpdateBufferCountLabels()


    End Sub
End Class
