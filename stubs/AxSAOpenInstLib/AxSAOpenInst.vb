' Stand-in for the SA interface ActiveX control: SA, the host measuring program, is not here and
' there is no COM, so this control keeps the buffers itself and "sends" them to SA by writing
' them to standard output.
Imports System.Windows.Forms

Public Class AxSAOpenInst
    Inherits Control
    Implements System.ComponentModel.ISupportInitialize

    Private measurements As New List(Of Double())
    Private cloud As New List(Of Double())

    Public Property OcxState As AxHost.State

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

    ' Asks the user to connect to SA; True when the answer is OK.
    Public Function PopLogonDialog() As Boolean
        Using dialog As New Form(), ok As New Button(), cancel As New Button()
            dialog.Text = "Logon"
            dialog.ClientSize = New System.Drawing.Size(240, 80)
            dialog.Controls.Add(New Label With {.Text = "Connect to SA?", .Location = New System.Drawing.Point(8, 8)})
            ok.Text = "OK"
            ok.DialogResult = DialogResult.OK
            ok.Location = New System.Drawing.Point(40, 44)
            cancel.Text = "Cancel"
            cancel.DialogResult = DialogResult.Cancel
            cancel.Location = New System.Drawing.Point(128, 44)
            dialog.Controls.AddRange(New Control() {ok, cancel})
            dialog.AcceptButton = ok
            dialog.CancelButton = cancel
            Return dialog.ShowDialog() = DialogResult.OK
        End Using
    End Function

    Public Sub AddMeasurement(x As Double, y As Double, z As Double, xU As Double, yU As Double, zU As Double)
        measurements.Add(New Double() {x, y, z, xU, yU, zU})
    End Sub

    Public Sub ClearMeasurements()
        measurements.Clear()
    End Sub

    Public Sub SendMeasurements(collection As String, group As String, baseName As String, offset1 As Double, offset2 As Double)
        For i As Integer = 0 To measurements.Count - 1
            Console.WriteLine("{0}::{1}::{2}{3} {4} {5} {6}", collection, group, baseName, i + 1,
                              String.Join(" ", measurements(i)), offset1, offset2)
        Next
    End Sub

    Public Sub AddCloudPoint(x As Double, y As Double, z As Double)
        cloud.Add(New Double() {x, y, z})
    End Sub

    Public Sub ClearCloud()
        cloud.Clear()
    End Sub

    Public Sub SendCloud(cloudName As String, collection As String)
        Console.WriteLine("{0}::{1} {2} points", collection, cloudName, cloud.Count)
        For Each point As Double() In cloud
            Console.WriteLine(String.Join(" ", point))
        Next
    End Sub

End Class
