' Stand-in for the control library's label: a Windows Forms Label.
Namespace Infragistics.Win.Misc

    Public Class UltraLabel
        Inherits Label
    End Class

End Namespace
