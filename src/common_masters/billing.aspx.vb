Partial Public Class BL_Billing
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Taken from the clock when the page object is built; the render writes it into the page's script.
    ''' </summary>
    Protected Timeval As String = Global.System.DateTime.Now.Ticks.ToString()

End Class
