' Stand-in for the toolbar library that cannot be had here: a plain Windows Forms panel.
Namespace Misc

    Public Class UltraPanel
        Inherits System.Windows.Forms.Panel
    End Class

End Namespace
