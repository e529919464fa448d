' Lets the user recolor the menu strip, tool strip and status strip of Demmarage_Form from a set
' of buttons, writing BackColor straight onto those three controls. No state is kept here, so the
' colors last clicked stay on Demmarage_Form after this dialog closes. Button2 applies a light
' palette and then closes the dialog, while Button1 only closes it.
Imports System.Windows
Public Class Themes
    ''' <summary>
    ''' Applies a light neutral palette (WhiteSmoke, White, WhiteSmoke) and closes at once, unlike
    ''' the theme buttons, which leave the dialog open.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Demmarage_Form.MenuStrip1.BackColor = Color.WhiteSmoke
        Demmarage_Form.ToolStrip1.BackColor = Color.White
        Demmarage_Form.StatusStrip1.BackColor = Color.WhiteSmoke
        Close()
    End Sub
    ''' <summary>
    ''' Closes without changing any color, so the last theme clicked stays applied; nothing here
    ''' restores the colors that were in place before the dialog opened.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub
    ''' <summary>
    ''' None of the theme handlers call Close, so the user can try several in a row, and because
    ''' each sets all three strips, a later click fully replaces an earlier one.
    ''' </summary>
    Private Sub theme1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles theme1.Click
        Demmarage_Form.MenuStrip1.BackColor = Color.Beige
        Demmarage_Form.ToolStrip1.BackColor = Color.WhiteSmoke
        Demmarage_Form.StatusStrip1.BackColor = Color.YellowGreen
    End Sub
    Private Sub theme2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles theme2.Click
        Demmarage_Form.MenuStrip1.BackColor = Color.Linen
        Demmarage_Form.ToolStrip1.BackColor = Color.Crimson
        Demmarage_Form.StatusStrip1.BackColor = Color.Wheat
    End Sub
    Private Sub theme3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles theme3.Click
        Demmarage_Form.MenuStrip1.BackColor = Color.OrangeRed
        Demmarage_Form.ToolStrip1.BackColor = Color.OldLace
        Demmarage_Form.StatusStrip1.BackColor = Color.DarkOrange
    End Sub
    ''' <summary>
    ''' Same menu and tool strip colors as theme1; only the status strip differs (RosyBrown instead
    ''' of YellowGreen).
    ''' </summary>
    Private Sub theme4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles theme4.Click
        Demmarage_Form.MenuStrip1.BackColor = Color.Beige
        Demmarage_Form.ToolStrip1.BackColor = Color.WhiteSmoke
        Demmarage_Form.StatusStrip1.BackColor = Color.RosyBrown
    End Sub
    Private Sub theme5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles theme5.Click
        Demmarage_Form.MenuStrip1.BackColor = Color.LavenderBlush
        Demmarage_Form.ToolStrip1.BackColor = Color.LawnGreen
        Demmarage_Form.StatusStrip1.BackColor = Color.Yellow
    End Sub
    Private Sub theme6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles theme6.Click
        Demmarage_Form.MenuStrip1.BackColor = Color.Goldenrod
        Demmarage_Form.ToolStrip1.BackColor = Color.Green
        Demmarage_Form.StatusStrip1.BackColor = Color.Magenta
    End Sub
    Private Sub theme7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles theme7.Click
        Demmarage_Form.MenuStrip1.BackColor = Color.HotPink
        Demmarage_Form.ToolStrip1.BackColor = Color.IndianRed
        Demmarage_Form.StatusStrip1.BackColor = Color.Lavender
    End Sub
    ''' <summary>
    ''' theme7, theme8 and theme9 all share an IndianRed tool strip and differ only in the menu and
    ''' status strip colors.
    ''' </summary>
    Private Sub theme8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles theme8.Click
        Demmarage_Form.MenuStrip1.BackColor = Color.Yellow
        Demmarage_Form.ToolStrip1.BackColor = Color.IndianRed
        Demmarage_Form.StatusStrip1.BackColor = Color.Salmon
    End Sub
    Private Sub theme9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles theme9.Click
        Demmarage_Form.MenuStrip1.BackColor = Color.PaleVioletRed
        Demmarage_Form.ToolStrip1.BackColor = Color.IndianRed
        Demmarage_Form.StatusStrip1.BackColor = Color.Firebrick
    End Sub
End Class
