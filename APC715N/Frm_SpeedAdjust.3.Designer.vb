Partial Class Frm_SpeedAdjust
    Inherits System.Windows.Forms.Form

End Class
