Partial Class DSVAlpin_Schiedsrichterbericht
    Inherits System.Windows.Forms.Form

End Class
