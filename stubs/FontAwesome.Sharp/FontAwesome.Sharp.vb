' Stand-in for the FontAwesome.Sharp icon controls: IconButton, IconPictureBox and the icon
' names the forms use. The icon settings are kept; no glyphs are drawn.
Imports System.Drawing
Imports System.Windows.Forms

Namespace FontAwesome.Sharp

    ''' <summary>
    ''' Values run 0, 1, 2 in order, unlike FontAwesome.Sharp, where each IconChar value is its
    ''' glyph's code point.
    ''' </summary>
    Public Enum IconChar
        Bell
        Broom
        Calendar
        CalendarAlt
        CashRegister
        ChartLine
        CheckCircle
        Coins
        CreditCard
        Eye
        FileAlt
        Folder
        HandHoldingUsd
        Key
        MinusSquare
        MoneyBill
        MoneyCheckAlt
        Paste
        Plus
        Print
        Save
        Search
        ShoppingCart
        SyncAlt
        Tags
        Tasks
        Times
        Tools
        TrashAlt
        UserCog
        UserFriends
        UserPlus
        Xmark
    End Enum

    Public Enum FlipOrientation
        Normal
    End Enum

    Public Class IconButton
        Inherits Button

        Public Property IconChar As IconChar
        Public Property IconColor As Color = Color.Black
        Public Property IconSize As Integer = 48
        Public Property Flip As FlipOrientation
        Public Property Rotation As Double
    End Class

    Public Class IconPictureBox
        Inherits PictureBox

        Public Property IconChar As IconChar
        Public Property IconColor As Color = Color.Black
        Public Property IconSize As Integer = 32
        Public Property Flip As FlipOrientation
        Public Property Rotation As Double
    End Class

End Namespace
