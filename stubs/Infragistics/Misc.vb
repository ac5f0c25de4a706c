' Stand-in for the Infragistics WinForms controls (Infragistics.Win.Misc): the Windows Forms Label and Button.
Namespace Infragistics.Win.Misc

    Public Class UltraLabel
        Inherits Label
    End Class

    Public Class UltraButton
        Inherits Button
    End Class
End Namespace
