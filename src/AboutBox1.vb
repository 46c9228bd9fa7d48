'The About box type named by Main_Form's myAbout field; the About text itself shows on Main_Form's About tab.
Public Class AboutBox1
    Inherits System.Windows.Forms.Form
End Class
