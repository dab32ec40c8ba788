''' <summary>
''' Starts the site through run.sh, then polls the booking page once a second, up to 60 tries, until
''' one request succeeds. The HTML must hold today's date as dd/MM/yyyy and dd MMM yyyy input
''' values, plus the master page's BottomStatDiv id. The Finally block kills the site's whole
''' process tree, even when an assertion fails.
''' </summary>
Public Class TheatreBookingTest
    <Fact>
    Public Sub PageShowsTodayInsideTheMaster()
        Dim site = Process.Start("../../../../run.sh")
        Try
            Dim client As New Net.Http.HttpClient(), html As String = Nothing
            For i = 1 To 60
                Try
                    html = client.GetStringAsync("http://127.0.0.1:8080/Theatre/TheatreBooking.aspx").Result
                    Exit For
                Catch ex As AggregateException
                    Threading.Thread.Sleep(1000)
                End Try
            Next
            Dim invariant = Globalization.CultureInfo.InvariantCulture
            Assert.Contains("value=""" & Date.Today.ToString("dd/MM/yyyy", invariant) & """", html)
            Assert.Contains("value=""" & Date.Today.ToString("dd MMM yyyy", invariant) & """", html)
            Assert.Contains("id=""ctl00_BottomStatDiv""", html)
        Finally
            site.Kill(True)
        End Try
    End Sub
End Class
