Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form

End Class
