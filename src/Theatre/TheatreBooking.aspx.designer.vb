Option Strict On
Option Explicit On

Partial Public Class Theatre_TheatreBooking

    '''<summary>
    '''btnShowDate control.
    '''</summary>
    Protected WithEvents btnShowDate As Global.System.Web.UI.HtmlControls.HtmlInputButton

    '''<summary>
    '''txtSelectedDate control.
    '''</summary>
    Protected WithEvents txtSelectedDate As Global.System.Web.UI.HtmlControls.HtmlInputHidden
End Class
