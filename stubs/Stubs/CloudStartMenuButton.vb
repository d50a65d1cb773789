' Stand-in for CloudToolkitN6's CloudStartMenuButton (an outside control library that can't be
' had here): a plain button whose caption is ButtonText. It keeps the look properties that the
' designers set, so that they compile and load, and draws nothing special with them.
Namespace CloudToolkitN6.Windows.Vista

    Public Class CloudStartMenuButton
        Inherits Button

        Public Enum TextIconRelation_Enum
            Center_Center
            Horizontal
            IconLeft
            IconLeft_TextRight
            Icon_Left_Text_Right
            Icon_Right
            No_Icon
            Normal
            SimpleClassic
            Text
            TextAndThenIcon
            TextCenterText
            TextHNoneIconHNone
            TextLeft
            TextLeft_IconRight
            TextOnly
            Text_AlwaysCentered
            Text_Left
            Text_Left_From_Icone
            Text_Only
            Text_Right_To_Icon
            Top
        End Enum

        Public Property ButtonText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        ''' <summary>Mono leaves out a caption that doesn't fit inside the border, so a small button draws it over its whole face.</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Height < Font.Height + 8 Then TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub

        Public Property AnimationOpacityChange As Double
        Public Property ClickedColors_1 As Color
        Public Property ClickedColors_2 As Color
        Public Property ClickedColors_3 As Color
        Public Property ClickedColors_4 As Color
        Public Property NormalColors_1 As Color
        ''' <summary>The button is painted in this one of its normal colours.</summary>
        Public Property NormalColors_2 As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
        Public Property NormalColors_3 As Color
        Public Property NormalColors_4 As Color
        Public Property ControlOpacity As Integer
        Public Property CornerRadius As Integer
        Public Property DrawHoverOverIcon As Boolean
        Public Property GlowColor As Color
        Public Property Icon As Image
        Public Property IsAnimated As Boolean
        Public Property MaximumGlowOpacity As Double
        Public Property StartMenuIndex As Integer
        Public Property TextCentered As Boolean
        Public Property TextDistanceFromBorder As Integer
        Public Property TextIconRelation As TextIconRelation_Enum

    End Class

End Namespace
