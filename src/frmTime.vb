Public Class frmTime

    Public CodeVersion As String = "v1.00.00"

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    '
    ' this is the main entry point for the application
    '
    <STAThread()> _
    Shared Sub Main()
        Application.Run(New frmTime())
    End Sub

    Private Sub btnTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTime.Click
        Dim myTime As New TimeService.ServerTime()

        ' Each call below is a separate service request, so the values are read at slightly
        ' different moments; if one throws, the boxes filled before it keep their new text.
        txtTimeUTC.Text = myTime.GetUTC()
        txtTimeLocal.Text = myTime.GetLocal()
        txtSerialUTC.Text = myTime.GetUTCSerial()
        txtSerialLocal.Text = myTime.GetLocalSerial()
        txtIntUTC.Text = myTime.GetUTCInt()
        txtIntLocal.Text = myTime.GetLocalInt()
        txtDTSUTC.Text = myTime.GetUTCDts()
        txtDTSLocal.Text = myTime.GetLocalDts()


    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub
End Class
