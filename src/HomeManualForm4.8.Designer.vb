Partial Class HomeManualForm4
    Inherits System.Windows.Forms.Form

End Class
