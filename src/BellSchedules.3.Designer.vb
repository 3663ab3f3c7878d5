Partial Class BellSchedules
    Inherits System.Windows.Forms.Form

End Class
