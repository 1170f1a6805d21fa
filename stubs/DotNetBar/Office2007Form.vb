' Stand-in for the commercial DotNetBar UI library: a plain Windows Forms Form with the one member the program uses.
Namespace DevComponents.DotNetBar
    Public Class Office2007Form
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' The font of the window's caption; this stand-in draws no caption of its own and only keeps it.
        ''' </summary>
        Public Property CaptionFont As System.Drawing.Font
    End Class
End Namespace
