Partial Class Frm_Gens
    Inherits System.Windows.Forms.Form

End Class
