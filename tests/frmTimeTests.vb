' Run under a display (xvfb-run) with the time service stand-in of stubs/TimeService listening.
Public Class frmTimeTests

    <Fact>
    Public Sub OpensWithItsIconAndTitle()
        Using form As New frmTime()
            ' The form is shown so that its window exists before the icon and title are read.
            form.Show()
            Assert.NotNull(form.Icon)
            Assert.Equal("Time Service Client - VB.NET", form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GetTimeFillsTheEightBoxesWithTheServerTime()
        Using form As New frmTime()
            form.Show()
            ' PerformClick runs the handler synchronously, so the boxes already hold the replies
            ' on the next line. If the button is renamed, the lookup gives Nothing and this line
            ' throws.
            CType(form.Controls("btnTime"), Button).PerformClick()
            Dim box = Function(name As String) form.Controls(name).Text
            Dim stamp = Function(name As String, format As String) DateTime.ParseExact(box(name), format, CultureInfo.InvariantCulture)
            Dim utc = stamp("txtTimeUTC", "yyyy-MM-dd HH:mm:ss")
            Dim local = stamp("txtTimeLocal", "yyyy-MM-dd HH:mm:ss")
            Near(DateTime.UtcNow, utc)
            ' Local time should be the UTC reading plus the zone's current offset. For example,
            ' 12:00:00 UTC with a +02:00 offset expects 14:00:00.
            Near(utc + TimeZoneInfo.Local.GetUtcOffset(DateTime.Now), local)
            Near(utc, DateTime.FromOADate(CDbl(box("txtSerialUTC"))))
            Near(local, DateTime.FromOADate(CDbl(box("txtSerialLocal"))))
            ' The integer boxes hold whole seconds counted from the date literal, so adding them
            ' back rebuilds the time to within the truncated fraction.
            Near(utc, #1/1/1970#.AddSeconds(CLng(box("txtIntUTC"))))
            Near(local, #1/1/1970#.AddSeconds(CLng(box("txtIntLocal"))))
            Near(utc, stamp("txtDTSUTC", "yyyyMMddHHmmss"))
            Near(local, stamp("txtDTSLocal", "yyyyMMddHHmmss"))
        End Using
    End Sub

    Private Sub Near(ByVal expected As DateTime, ByVal actual As DateTime)
        ' Five seconds either way covers the service round trips and the separate clock reads. For
        ' example, an actual time 3 seconds after the expected one passes.
        Assert.InRange((actual - expected).TotalSeconds, -5, 5)
    End Sub

End Class
