' Stand-in for the Infragistics appearance and value list types, written from this program's own calls.
' What the designer sets is held; appearances are not drawn.
Namespace Infragistics.Win

    Public Enum Alpha
        Transparent
    End Enum

    Public Enum DefaultableBoolean
        [True]
        [False]
    End Enum

    Public Enum GradientStyle
        None
        Vertical
    End Enum

    Public Enum ValueListDisplayStyle
        DisplayTextAndPicture
    End Enum

    Public Class FontData
        Public Property Name As String
        Public Property SizeInPoints As Single
    End Class

    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderAlpha As Alpha
        Public ReadOnly Property FontData As New FontData
        Public Property Image As Object
    End Class

    Public Class ValueListItem
        Public Property Appearance As Appearance
        Public Property CheckState As CheckState
        Public Property DataValue As Object
        Public Property DisplayText As String
    End Class

    ''' <summary>
    ''' The items a ComboBoxTool lists, by their display texts.
    ''' </summary>
    Public Class ValueList
        Public Sub New(ByVal id As Integer)
        End Sub

        Public Property DisplayStyle As ValueListDisplayStyle
        Public ReadOnly Property ValueListItems As New List(Of ValueListItem)
    End Class

End Namespace

Namespace Infragistics.Win.Misc

    ''' <summary>
    ''' Stand-in for the Infragistics panel: a plain Windows Forms panel.
    ''' </summary>
    Public Class UltraPanel
        Inherits Panel
    End Class

End Namespace
