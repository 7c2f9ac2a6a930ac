Partial Class Agenda
    Inherits System.Windows.Forms.Form

End Class
