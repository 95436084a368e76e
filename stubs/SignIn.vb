' Stand-in for the product's sign-in, which is not part of this code: it checks nothing, puts the user's details
' from its query string into the session, as the sign-in leaves them, and opens the Ayurveda start page.
Public Class SignIn
    Inherits Page

    Protected Sub Page_Load(sender As Object, e As EventArgs)
        For Each key In {"UserName", "UserRealName", "Designation", "BillCounterCode"}
            Session(key) = If(Request.QueryString(key), "")
        Next
        Response.Redirect("~/Ayurveda/Default.aspx")
    End Sub
End Class
