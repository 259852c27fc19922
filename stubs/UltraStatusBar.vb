' Stand-in for the Infragistics status bar, written from this program's own calls.
Namespace Infragistics.Win.UltraWinStatusBar

    Public Enum PanelStyle
        ControlContainer
    End Enum

    Public Class UltraStatusPanel
        Public Property Style As PanelStyle
    End Class

    ''' <summary>
    ''' A status strip that shows a sunken label for each of its panels once the designer has set them.
    ''' </summary>
    Public Class UltraStatusBar
        Inherits StatusStrip
        Implements ISupportInitialize

        ' Keeps the size the designer gives it rather than sizing itself to its labels.
        Public Sub New()
            Me.AutoSize = False
        End Sub

        Public ReadOnly Property Panels As New List(Of UltraStatusPanel)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each panel In Me.Panels
                Me.Items.Add(New ToolStripStatusLabel With {.Spring = True, .BorderSides = ToolStripStatusLabelBorderSides.All, .BorderStyle = Border3DStyle.SunkenOuter})
            Next
        End Sub
    End Class

End Namespace
