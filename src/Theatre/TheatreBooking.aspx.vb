' On each page load, sets the date field and date button to today's date and shows the master
' page's bottom status area.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Partial Class Theatre_TheatreBooking
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        txtSelectedDate.Value = (New GenFunction).GetDateString(Date.Now.Date, "dd/MM/yyyy")
        btnShowDate.Value = Date.Now.ToString("dd MMM yyyy")

        ' Fails if the master page lacks BottomStatDiv or it is not an HtmlGenericControl.
        CType(Master.FindControl("BottomStatDiv"), HtmlGenericControl).Visible = True
    End Sub
End Class
