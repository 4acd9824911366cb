' Stand-in for the KMMenuDesignerComponent menu skin library, which no registry here serves. It holds
' only the members the program calls. KMMenuSkinner keeps the settings the designer code gives each
' menu item, and draws those items itself (their OwnerDraw is on): MeasureItem sizes an item from its
' menu font and text, DrawItem paints its back colour or highlight, icon, text, shortcut, check and
' separator line. CustomMenuBarDrawing is a plain stand-in: it keeps the bar brush, which the skinner
' fills the bar's items with, and leaves the rest of the menu bar to Mono.
Imports System.ComponentModel
Imports System.Collections.Generic
Imports System.Drawing.Drawing2D

Namespace KMMenuDesignerComponent.KMMenuDesignerComponent

    Public Class Globals

        ' frmMain's InitializeComponent and InitializeComponentPart2 give the styles as numbers
        ' (CType(0, ...), CType(6, ...)); these are taken to be the styles that the same menus' items
        ' in InitializeComponentPart3 name.
        Public Enum BackColorStyles
            Office2000 = 0
            DefaultColor = 1
            SolidBackColor = 2
        End Enum

        Public Enum MenuStyles
            Office2000 = 0
            Skin = 1
        End Enum

        Public Enum MenuBarItemFillStyles
            FillWithGradient = 0
            FillWithMainMenuHiLiteGradient = 1
            Gradientsplit = 2
        End Enum

        Public Enum IconStyle
            Colorimage = 0
            SolidBackColorLine = 1
            VisualStudio = 6
        End Enum

    End Class

    ''' <summary>Keeps the brush the menu bar's items are filled with.</summary>
    Public Class CustomMenuBarDrawing

        Public Enum BrushStyle
            Gradient
        End Enum

        Friend Shared BarBrush As Brush

        ''' <summary>Mono draws the menu bar itself; the skinner's bar items fill themselves with the brush.</summary>
        Public Shared Sub Paint_MenuBar(ByVal frm As Form, ByVal menu As MainMenu)
        End Sub

        ''' <summary>A gradient from color1 to color2 across the whole width of the form.</summary>
        Public Shared Sub CreateBrush(ByVal frm As Object, ByVal style As BrushStyle, ByVal color1 As Color, ByVal color2 As Color, ByVal mode As LinearGradientMode)
            DeleteBrushObject()
            BarBrush = New LinearGradientBrush(New Rectangle(0, 0, frm.Width, SystemInformation.MenuHeight), color1, color2, mode)
        End Sub

        Public Shared Sub DeleteBrushObject()
            If Not BarBrush Is Nothing Then BarBrush.Dispose()
            BarBrush = Nothing
        End Sub

    End Class

    Public Class KMMenuSkinner
        Inherits Component

        Private Const IconColumn As Integer = 24
        Private Const TextGap As Integer = 8

        Private Class ItemSettings
            Public BackColor, BarColor, BorderColor, CheckBoxBackColor, CheckBoxHiLiteColor As Color
            Public GradientBackColorLeft, GradientBackColorRight, HiLiteColor, HiLiteFontColor As Color
            Public MainMenuHiLiteColor1, MainMenuHiLiteColor2 As Color
            Public MainMenuSelectionGradientColor1, MainMenuSelectionGradientColor2 As Color
            Public MenuBarMenuItemShadowColor, MenuFontColor, SideBarLeftColor, SideBarRightColor As Color
            Public BackColorGradientMode As LinearGradientMode
            Public BackColorStyle As Globals.BackColorStyles
            Public MenuBarItemFillStyle As Globals.MenuBarItemFillStyles
            Public MenuIconStyle As Globals.IconStyle
            Public MenuStyle As Globals.MenuStyles
            Public HiLiteFont, MenuFont As Font
            Public ImageIndex As Integer = -1
            Public ImageList As ImageList
            Public ShadowUnderMBMItem As Boolean
        End Class

        Private ReadOnly items As New Dictionary(Of MenuItem, ItemSettings)

        Public IconStyle As Globals.IconStyle
        Public ImageList As ImageList
        Public MenuBarColor As Color
        Public MenuBarItemShadowColor As Color
        Public SelectMenuBarItemFillStyle As Globals.MenuBarItemFillStyles
        Public SelectMenuStyle As Globals.MenuStyles

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>The item's settings; an item seen for the first time is drawn by the skinner from then on.</summary>
        Private Function Settings(ByVal item As MenuItem) As ItemSettings
            If Not items.ContainsKey(item) Then
                items(item) = New ItemSettings
                AddHandler item.MeasureItem, AddressOf Item_MeasureItem
                AddHandler item.DrawItem, AddressOf Item_DrawItem
            End If
            Return items(item)
        End Function

#Region " Per-item settings "

        Public Sub SetBackColor(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).BackColor = value
        End Sub

        Public Sub SetBackColorGradientMode(ByVal item As MenuItem, ByVal value As LinearGradientMode)
            Settings(item).BackColorGradientMode = value
        End Sub

        Public Sub SetBackColorStyle(ByVal item As MenuItem, ByVal value As Globals.BackColorStyles)
            Settings(item).BackColorStyle = value
        End Sub

        Public Sub SetBarColor(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).BarColor = value
        End Sub

        Public Sub SetBorderColor(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).BorderColor = value
        End Sub

        Public Sub SetCheckBoxBackColor(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).CheckBoxBackColor = value
        End Sub

        Public Sub SetCheckBoxHiLiteColor(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).CheckBoxHiLiteColor = value
        End Sub

        Public Sub SetGradientBackColorLeft(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).GradientBackColorLeft = value
        End Sub

        Public Sub SetGradientBackColorRight(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).GradientBackColorRight = value
        End Sub

        Public Sub SetHiLiteColor(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).HiLiteColor = value
        End Sub

        Public Sub SetHiLiteFont(ByVal item As MenuItem, ByVal value As Font)
            Settings(item).HiLiteFont = value
        End Sub

        Public Sub SetHiLiteFontColor(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).HiLiteFontColor = value
        End Sub

        Public Sub SetImageIndex(ByVal item As MenuItem, ByVal value As Integer)
            Settings(item).ImageIndex = value
        End Sub

        Public Sub SetMainMenuHiLiteColor1(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).MainMenuHiLiteColor1 = value
        End Sub

        Public Sub SetMainMenuHiLiteColor2(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).MainMenuHiLiteColor2 = value
        End Sub

        Public Sub SetMainMenuSelectionGradientColor1(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).MainMenuSelectionGradientColor1 = value
        End Sub

        Public Sub SetMainMenuSelectionGradientColor2(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).MainMenuSelectionGradientColor2 = value
        End Sub

        Public Sub SetMenuBarItemFillStyle(ByVal item As MenuItem, ByVal value As Globals.MenuBarItemFillStyles)
            Settings(item).MenuBarItemFillStyle = value
        End Sub

        Public Sub SetMenuBarMenuItemShadowColor(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).MenuBarMenuItemShadowColor = value
        End Sub

        Public Sub SetMenuFont(ByVal item As MenuItem, ByVal value As Font)
            Settings(item).MenuFont = value
        End Sub

        Public Sub SetMenuFontColor(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).MenuFontColor = value
        End Sub

        Public Sub SetMenuIconStyle(ByVal item As MenuItem, ByVal value As Globals.IconStyle)
            Settings(item).MenuIconStyle = value
        End Sub

        Public Sub SetMenuItemImageList(ByVal item As MenuItem, ByVal value As ImageList)
            Settings(item).ImageList = value
        End Sub

        Public Sub SetMenuStyle(ByVal item As MenuItem, ByVal value As Globals.MenuStyles)
            Settings(item).MenuStyle = value
        End Sub

        Public Sub SetShadowUnderMBMItem(ByVal item As MenuItem, ByVal value As Boolean)
            Settings(item).ShadowUnderMBMItem = value
        End Sub

        Public Sub SetSideBarLeftColor(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).SideBarLeftColor = value
        End Sub

        Public Sub SetSideBarRightColor(ByVal item As MenuItem, ByVal value As Color)
            Settings(item).SideBarRightColor = value
        End Sub

#End Region

#Region " Drawing "

        Private Shared Function OnMenuBar(ByVal item As MenuItem) As Boolean
            Return TypeOf item.Parent Is MainMenu
        End Function

        Private Shared Function TextFormat(ByVal showPrefix As Boolean) As StringFormat
            Dim format As New StringFormat
            format.HotkeyPrefix = IIf(showPrefix, Drawing.Text.HotkeyPrefix.Show, Drawing.Text.HotkeyPrefix.Hide)
            format.LineAlignment = StringAlignment.Center
            Return format
        End Function

        Private Shared Function ShortcutText(ByVal item As MenuItem) As String
            If item.Shortcut = Shortcut.None Then Return ""
            Return TypeDescriptor.GetConverter(GetType(Keys)).ConvertToString(CType(item.Shortcut, Keys))
        End Function

        Private Sub Item_MeasureItem(ByVal sender As Object, ByVal e As MeasureItemEventArgs)
            Dim item As MenuItem = sender
            Dim s As ItemSettings = items(item)
            If item.Text = "-" Then
                e.ItemHeight = 5
                e.ItemWidth = IconColumn
                Return
            End If
            Dim textSize As SizeF = e.Graphics.MeasureString(item.Text, s.MenuFont, New PointF(0, 0), TextFormat(True))
            e.ItemHeight = Math.Max(CInt(Math.Ceiling(textSize.Height)) + 6, IconColumn)
            If OnMenuBar(item) Then
                e.ItemWidth = CInt(Math.Ceiling(textSize.Width)) + 2 * TextGap
            Else
                e.ItemWidth = IconColumn + TextGap + CInt(Math.Ceiling(textSize.Width)) + 2 * TextGap
                If item.Shortcut <> Shortcut.None Then e.ItemWidth += 3 * TextGap + CInt(Math.Ceiling(e.Graphics.MeasureString(ShortcutText(item), s.MenuFont).Width))
            End If
        End Sub

        Private Sub Item_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs)
            Dim item As MenuItem = sender
            Dim s As ItemSettings = items(item)
            Dim g As Graphics = e.Graphics
            Dim r As Rectangle = e.Bounds
            Dim selected As Boolean = (e.State And (DrawItemState.Selected Or DrawItemState.HotLight)) <> 0
            Dim disabled As Boolean = (e.State And (DrawItemState.Disabled Or DrawItemState.Grayed)) <> 0
            Dim format As StringFormat = TextFormat((e.State And DrawItemState.NoAccelerator) = 0)

            If OnMenuBar(item) Then
                If selected Then
                    Using fill As New LinearGradientBrush(r, s.MainMenuHiLiteColor1, s.MainMenuHiLiteColor2, LinearGradientMode.Vertical)
                        g.FillRectangle(fill, r)
                    End Using
                    Using border As New Pen(s.BorderColor)
                        g.DrawRectangle(border, r.X, r.Y, r.Width - 1, r.Height - 1)
                    End Using
                ElseIf Not CustomMenuBarDrawing.BarBrush Is Nothing Then
                    g.FillRectangle(CustomMenuBarDrawing.BarBrush, r)
                Else
                    Using fill As New SolidBrush(MenuBarColor)
                        g.FillRectangle(fill, r)
                    End Using
                End If
                Using text As New SolidBrush(s.MenuFontColor)
                    g.DrawString(item.Text, s.MenuFont, text, New RectangleF(r.X + TextGap, r.Y, r.Width - TextGap, r.Height), format)
                End Using
                Return
            End If

            Dim iconRect As New Rectangle(r.X, r.Y, IconColumn, r.Height)
            Using fill As New SolidBrush(s.BackColor)
                g.FillRectangle(fill, r)
            End Using
            Using sideBar As New LinearGradientBrush(iconRect, s.SideBarLeftColor, s.SideBarRightColor, LinearGradientMode.Horizontal)
                g.FillRectangle(sideBar, iconRect)
            End Using

            If item.Text = "-" Then
                Using line As New Pen(s.BorderColor)
                    g.DrawLine(line, r.X + IconColumn + TextGap, r.Y + r.Height \ 2, r.Right - 1, r.Y + r.Height \ 2)
                End Using
                Return
            End If

            Dim font As Font = s.MenuFont
            Dim textColor As Color = s.MenuFontColor
            If selected And Not disabled Then
                Using fill As New SolidBrush(s.HiLiteColor)
                    g.FillRectangle(fill, r)
                End Using
                Using border As New Pen(s.BorderColor)
                    g.DrawRectangle(border, r.X, r.Y, r.Width - 1, r.Height - 1)
                End Using
                font = s.HiLiteFont
                textColor = s.HiLiteFontColor
            End If
            If disabled Then textColor = SystemColors.GrayText

            Dim box As New Rectangle(r.X + 2, r.Y + (r.Height - IconColumn + 4) \ 2, IconColumn - 4, IconColumn - 4)
            If item.Checked Then
                Using fill As New SolidBrush(IIf(selected, s.CheckBoxHiLiteColor, s.CheckBoxBackColor))
                    g.FillRectangle(fill, box)
                End Using
                Using border As New Pen(s.BorderColor)
                    g.DrawRectangle(border, box)
                End Using
            End If
            If Not s.ImageList Is Nothing AndAlso s.ImageIndex >= 0 AndAlso s.ImageIndex < s.ImageList.Images.Count Then
                Dim image As Image = s.ImageList.Images(s.ImageIndex)
                Dim at As New Point(box.X + (box.Width - image.Width) \ 2, box.Y + (box.Height - image.Height) \ 2)
                If disabled Then
                    ControlPaint.DrawImageDisabled(g, image, at.X, at.Y, s.BackColor)
                Else
                    g.DrawImage(image, at.X, at.Y, image.Width, image.Height)
                End If
            ElseIf item.Checked Then
                ControlPaint.DrawMenuGlyph(g, Rectangle.Inflate(box, -2, -2), MenuGlyph.Checkmark, textColor, Color.Transparent)
            End If

            Dim textRect As New RectangleF(r.X + IconColumn + TextGap, r.Y, r.Width - IconColumn - 2 * TextGap, r.Height)
            Using text As New SolidBrush(textColor)
                g.DrawString(item.Text, font, text, textRect, format)
                If item.Shortcut <> Shortcut.None Then
                    format.Alignment = StringAlignment.Far
                    g.DrawString(ShortcutText(item), font, text, textRect, format)
                End If
            End Using
        End Sub

#End Region

    End Class

End Namespace
