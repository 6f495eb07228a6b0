' A stand-in for the Infragistics library: the panel that fills the form between the toolbars'
' dock areas.
Imports System.Windows.Forms

Namespace Misc

    Public Class UltraPanel
        Inherits Panel
    End Class

End Namespace
