' The signed-in user of the help desk.
Public Class HelpDeskUser

    Public Property UserId() As Integer

End Class
