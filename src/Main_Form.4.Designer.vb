Partial Class Main_Form
    Inherits System.Windows.Forms.Form

End Class
