' Stand-in for the commercial DevComponents.DotNetBar library, which no registry here serves:
' Office2007Form is a plain Windows Forms form and nothing more.
Namespace DevComponents.DotNetBar

    Public Class Office2007Form
        Inherits System.Windows.Forms.Form
    End Class

End Namespace
