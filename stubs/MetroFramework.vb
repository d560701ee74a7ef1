' Stand-in for the MetroFramework control library, which no package registry here serves:
' a plain TextBox with the Metro members the forms set, MetroMessageBox and the enums.
Namespace MetroFramework

    Public Enum MetroColorStyle
        [Default]
        Black
        White
        Silver
        Blue
        Green
        Lime
        Teal
        Orange
        Brown
        Pink
        Magenta
        Purple
        Red
        Yellow
    End Enum

    Public Enum MetroThemeStyle
        [Default]
        Light
        Dark
    End Enum

    Public Enum MetroTextBoxSize
        Small
        Medium
        Tall
    End Enum

    Public Enum MetroTextBoxWeight
        Light
        Regular
        Bold
    End Enum

    Public NotInheritable Class MetroMessageBox
        Private Sub New()
        End Sub

        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, Optional height As Integer = 0) As DialogResult
            ' The height argument is ignored and a plain Windows Forms message box is shown,
            ' unlike MetroFramework, which draws its own styled dialog over the owner.
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
    End Class

End Namespace

Namespace MetroFramework.Controls

    Public Class MetroTextBox
        Inherits TextBox

        Private ReadOnly button As New MetroTextButton()
        Private size As MetroTextBoxSize = MetroTextBoxSize.Small
        Private weight As MetroTextBoxWeight = MetroTextBoxWeight.Regular

        Public ReadOnly Property CustomButton As MetroTextButton
            Get
                Return button
            End Get
        End Property

        Public Property DisplayIcon As Boolean
        Public Property Icon As Image
        ''' <summary>
        ''' PromptText and WaterMark are only stored here and nothing draws them, unlike
        ''' MetroFramework, which paints the prompt text inside an empty box.
        ''' </summary>
        Public Property PromptText As String = ""
        Public Property WaterMark As String = ""
        Public Property WaterMarkColor As Color
        Public Property WaterMarkFont As Font
        Public Property Theme As MetroThemeStyle
        Public Property UseCustomForeColor As Boolean
        Public Property UseSelectable As Boolean
        Public Property UseStyleColors As Boolean
        Public Property Style As MetroColorStyle

        Public Property FontSize As MetroTextBoxSize
            Get
                Return size
            End Get
            Set(value As MetroTextBoxSize)
                size = value
                ApplyFont()
            End Set
        End Property

        Public Property FontWeight As MetroTextBoxWeight
            Get
                Return weight
            End Get
            Set(value As MetroTextBoxWeight)
                weight = value
                ApplyFont()
            End Set
        End Property

        Private Sub ApplyFont()
            Dim points As Single() = {9.0F, 11.0F, 13.0F}
            Dim style As FontStyle = If(weight = MetroTextBoxWeight.Bold, FontStyle.Bold, FontStyle.Regular)
            Font = New Font(Font.FontFamily, points(size), style)
        End Sub
    End Class

    Public Class MetroTextButton
        Inherits Button

        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property UseSelectable As Boolean
    End Class

End Namespace
