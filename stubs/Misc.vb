' Stand-in for the Infragistics WinForms controls: the label and the button of Infragistics.Win.Misc.
Namespace Infragistics.Win.Misc

    Public Class UltraLabel
        Inherits Label
    End Class

    Public Class UltraButton
        Inherits Button
    End Class

End Namespace
