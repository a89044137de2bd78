Imports System.Windows.Forms
''' <summary>
''' This class only groups the four schemes. Each nested class is a complete ProfessionalColorTable
''' and is applied by handing an instance to a ToolStripProfessionalRenderer, for example New
''' ToolStripProfessionalRenderer(New MyProfColorTableCollection.Office2003SilverColorTable()).
''' </summary>
Public Class MyProfColorTableCollection
#Region "Continue Blue"
    ''' <summary>
    ''' This is the blue scheme. Each override returns a fixed opaque color unless UseSystemColors
    ''' is set, in which case it defers to the base table. Any property a table does not override
    ''' also comes from the base.
    ''' </summary>
    Public Class Office2003BlueColorTable
        Inherits ProfessionalColorTable
#Region "Blue Colors"
        ''' <summary>
        ''' Every property in these tables is ReadOnly in ProfessionalColorTable, so an override
        ''' cannot add a setter. A scheme can only change by editing the getter or by deriving
        ''' again. The three ButtonChecked stops and most of the pressed, selected and check
        ''' backgrounds below are repeated verbatim in the olive and silver classes.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonCheckedGradientBegin() As System.Drawing.Color
            Get
                ' UseSystemColors is read on every call instead of being cached, so toggling it on
                ' an existing instance changes what the next read returns. The same guard opens
                ' every getter in all four tables. An override written without it would keep its
                ' fixed color even when system colors are requested.
                If UseSystemColors Then
                    ' Returning the MyBase value keeps the fallback identical to what a plain
                    ' ProfessionalColorTable reports for the same property, so no system color
                    ' needs to be duplicated here.
                    Return MyBase.ButtonCheckedGradientBegin
                End If
                ' Color.FromArgb with three arguments always yields alpha 255, so every fixed
                ' color in these tables is fully opaque. Each channel must stay within 0 to 255;
                ' otherwise the call throws ArgumentException when the property is read, not when
                ' the table is created.
                Return Color.FromArgb(255, 223, 154)
            End Get
        End Property
        ''' <summary>
        ''' ButtonCheckedGradientEnd, 255,166,76, is the darkest of the three checked stops. No
        ''' other property in the blue table returns it, so within this class it can be retuned on
        ''' its own. The olive and silver tables repeat it, so a scheme-wide change has to be copied
        ''' there as well.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonCheckedGradientEnd() As System.Drawing.Color
            Get
                ' When this guard is true, the fixed triple below is never evaluated. A channel
                ' outside 0 to 255 in that triple would therefore only throw once system colors
                ' are switched off again.
                If UseSystemColors Then
                    ' MyBase calls the ProfessionalColorTable implementation directly. Reading
                    ' ButtonCheckedGradientEnd without the MyBase qualifier would call this same
                    ' override again and recurse until the stack overflows.
                    Return MyBase.ButtonCheckedGradientEnd
                End If
                ' The checked stops step down together on green and blue: green 223, 195, 166 and
                ' blue 154, 116, 76, with red held at 255. Middle lies between the two ends on
                ' every channel, so the checked fill changes in one direction only.
                Return Color.FromArgb(255, 166, 76)
            End Get
        End Property
        ''' <summary>
        ''' The checked Middle sits almost exactly halfway between Begin and End. Green (223 + 166)
        ''' / 2 = 194.5 becomes 195, and blue (154 + 76) / 2 = 115 becomes 116, so each channel is
        ''' at most one step above the midpoint.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonCheckedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedGradientMiddle
                End If
                ' CheckBackground returns 255,192,111, which differs from this Middle by only
                ' 0,3,5. A text search for 255,195,116 will not find the check background, even
                ' though the two colors are close.
                Return Color.FromArgb(255, 195, 116)
            End Get
        End Property
        ''' <summary>
        ''' The three button highlights are the only blue-family fills among the button properties:
        ''' 195,211,237 for checked and selected, and 150,179,225 for pressed. Every button gradient
        ''' stop in this table is orange family, with red at 254 or 255.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonCheckedHighlight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedHighlight
                End If
                ' ButtonCheckedHighlight and ButtonSelectedHighlight both return 195,211,237.
                ' ButtonPressedHighlight is darker at 150,179,225.
                Return Color.FromArgb(195, 211, 237)
            End Get
        End Property
        ''' <summary>
        ''' The highlight border 49,106,197 is brighter on every channel than the 0,0,128 used by
        ''' the plain pressed and selected borders. The outline drawn around a highlighted button is
        ''' therefore lighter than the outline of a plain pressed or selected one.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonCheckedHighlightBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedHighlightBorder
                End If
                ' ButtonCheckedHighlightBorder and ButtonPressedHighlightBorder share 49,106,197.
                Return Color.FromArgb(49, 106, 197)
            End Get
        End Property
        ''' <summary>
        ''' ButtonPressedBorder, 0,0,128, has zero red and green. It is darker on every channel than
        ''' MenuBorder (0,45,150) and ToolStripBorder (59,97,156).
        ''' </summary>
        Public Overrides ReadOnly Property ButtonPressedBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedBorder
                End If
                Return Color.FromArgb(0, 0, 128)
            End Get
        End Property
        ''' <summary>
        ''' The pressed gradient's stops are 254,128,62, then 255,177,109, then 255,223,154. Green
        ''' and blue rise from Begin to End, while red stays at 254 or 255 throughout.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonPressedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedGradientBegin
                End If
                ' ButtonPressedGradientBegin, CheckPressedBackground and CheckSelectedBackground
                ' all return 254,128,62 in the blue, olive and silver tables. A change meant to
                ' alter the pressed orange has to touch all three properties in each of those
                ' classes.
                Return Color.FromArgb(254, 128, 62)
            End Get
        End Property
        ''' <summary>
        ''' This End repeats ButtonCheckedGradientBegin. Retuning the light orange 255,223,154 for
        ''' checked buttons without also changing it here leaves the pressed gradient ending on a
        ''' different shade than the checked one starts on.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonPressedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedGradientEnd
                End If
                ' ButtonPressedGradientEnd equals ButtonCheckedGradientBegin (255,223,154), while
                ' the pressed Begin is the darkest stop (254,128,62). So the pressed gradient runs
                ' dark to light, the reverse of the checked one. Swapping Begin and End here flips
                ' which edge is dark.
                Return Color.FromArgb(255, 223, 154)
            End Get
        End Property
        ''' <summary>
        ''' The pressed Middle is close to the halfway point of Begin and End. Green (128 + 223) / 2
        ''' = 175.5 against 177, and blue (62 + 154) / 2 = 108 against 109.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonPressedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedGradientMiddle
                End If
                ' 255,177,109 is used only by the pressed Middle in this table. The nearest
                ' triple, ButtonCheckedGradientMiddle at 255,195,116, is 18 lighter in green and 7
                ' lighter in blue.
                Return Color.FromArgb(255, 177, 109)
            End Get
        End Property
        ''' <summary>
        ''' The pressed highlight 150,179,225 is darker than the checked and selected highlight
        ''' 195,211,237 by 45, 32 and 12. Most of that difference is on red, so the pressed state
        ''' shows a more saturated blue.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonPressedHighlight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedHighlight
                End If
                Return Color.FromArgb(150, 179, 225)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonPressedHighlightBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedHighlightBorder
                End If
                Return Color.FromArgb(49, 106, 197)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedBorder
                End If
                ' ButtonPressedBorder, ButtonSelectedBorder, ButtonSelectedHighlightBorder and
                ' MenuItemBorder all return 0,0,128. The checked and pressed highlight borders use
                ' 49,106,197 instead.
                Return Color.FromArgb(0, 0, 128)
            End Get
        End Property
        ''' <summary>
        ''' The selected gradient keeps red fixed at 255 and lowers only green and blue, from
        ''' 255,255,222 down to 255,203,136.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonSelectedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedGradientBegin
                End If
                ' ButtonSelectedGradientBegin and End equal MenuItemSelectedGradientBegin and End
                ' (255,255,222 and 255,203,136) in the blue, olive and silver tables. Hovered
                ' toolbar buttons and hovered top-level menu items therefore look the same, and
                ' the two pairs should be edited together.
                Return Color.FromArgb(255, 255, 222)
            End Get
        End Property
        ''' <summary>
        ''' ButtonSelectedGradientEnd, 255,203,136, is lighter than ButtonCheckedGradientEnd
        ''' (255,166,76) by 37 in green and 60 in blue. The hovered fill therefore finishes paler
        ''' than the checked fill.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonSelectedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedGradientEnd
                End If
                Return Color.FromArgb(255, 203, 136)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedGradientMiddle
                End If
                ' Middle 255,225,172 sits between Begin 255,255,222 and End 255,203,136 on green
                ' (255, 225, 203) and blue (222, 172, 136).
                Return Color.FromArgb(255, 225, 172)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedHighlight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedHighlight
                End If
                Return Color.FromArgb(195, 211, 237)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedHighlightBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedHighlightBorder
                End If
                Return Color.FromArgb(0, 0, 128)
            End Get
        End Property
        ''' <summary>
        ''' CheckBackground, 255,192,111, is the lighter of the two check colors in this table.
        ''' CheckPressedBackground and CheckSelectedBackground both return the darker 254,128,62, so
        ''' the plain check background is the only one of the three that differs.
        ''' </summary>
        Public Overrides ReadOnly Property CheckBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.CheckBackground
                End If
                Return Color.FromArgb(255, 192, 111)
            End Get
        End Property
        Public Overrides ReadOnly Property CheckPressedBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.CheckPressedBackground
                End If
                Return Color.FromArgb(254, 128, 62)
            End Get
        End Property
        Public Overrides ReadOnly Property CheckSelectedBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.CheckSelectedBackground
                End If
                Return Color.FromArgb(254, 128, 62)
            End Get
        End Property
        ''' <summary>
        ''' GripDark, 39,65,118, is darker on every channel than both ToolStripBorder (59,97,156)
        ''' and SeparatorDark (106,140,203). The same ordering holds in the olive, silver and
        ''' Windows 7 tables.
        ''' </summary>
        Public Overrides ReadOnly Property GripDark() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.GripDark
                End If
                ' GripDark and GripLight are a pair. GripLight is 255,255,255 in all four tables,
                ' so only GripDark carries each scheme's tint.
                Return Color.FromArgb(39, 65, 118)
            End Get
        End Property
        Public Overrides ReadOnly Property GripLight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.GripLight
                End If
                Return Color.FromArgb(255, 255, 255)
            End Get
        End Property
        ''' <summary>
        ''' The margin gradient darkens unevenly. Red drops 24 from Begin to Middle (227 to 203) but
        ''' 80 from Middle to End (203 to 123), so most of the change falls in the second half.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginGradientBegin
                End If
                ' ImageMarginGradient Begin, Middle and End equal ToolStripGradient Begin, Middle
                ' and End (227,239,255, then 203,225,252, then 123,164,224). The drop-down margin
                ' and the toolbar share one gradient.
                Return Color.FromArgb(227, 239, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ImageMarginGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginGradientEnd
                End If
                Return Color.FromArgb(123, 164, 224)
            End Get
        End Property
        Public Overrides ReadOnly Property ImageMarginGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginGradientMiddle
                End If
                Return Color.FromArgb(203, 225, 252)
            End Get
        End Property
        ''' <summary>
        ''' The revealed margin is a separate gradient from the plain one. Its Begin, 203,221,246,
        ''' is darker than the plain Begin 227,239,255 by 24, 18 and 9.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginRevealedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginRevealedGradientBegin
                End If
                ' This Begin shares only its red value, 203, with the plain margin's Middle
                ' (203,225,252). The two are not interchangeable.
                Return Color.FromArgb(203, 221, 246)
            End Get
        End Property
        ''' <summary>
        ''' The revealed End, 114,155,215, is darker than the plain margin End 123,164,224 by
        ''' exactly 9 on every channel.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginRevealedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginRevealedGradientEnd
                End If
                Return Color.FromArgb(114, 155, 215)
            End Get
        End Property
        ''' <summary>
        ''' On the blue channel this Middle, 249, is higher than both Begin (246) and End (215), so
        ''' that channel rises before it falls. Red (203, 161, 114) and green (221, 197, 155) fall
        ''' steadily from Begin to End.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginRevealedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginRevealedGradientMiddle
                End If
                Return Color.FromArgb(161, 197, 249)
            End Get
        End Property
        ''' <summary>
        ''' MenuBorder, 0,45,150, is brighter on green and blue than the 0,0,128 item border. The
        ''' outline of the menu and the outline of a highlighted item are therefore two distinct
        ''' blues.
        ''' </summary>
        Public Overrides ReadOnly Property MenuBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuBorder
                End If
                Return Color.FromArgb(0, 45, 150)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemBorder
                End If
                Return Color.FromArgb(0, 0, 128)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemPressedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemPressedGradientBegin
                End If
                ' A pressed top-level item uses 227,239,255 and 123,164,224 as its Begin and End.
                ' These are the same ends as ImageMarginGradient and ToolStripGradient. Keep all
                ' three in step if the open menu header is to match the drop-down margin and the
                ' toolbar.
                Return Color.FromArgb(227, 239, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemPressedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemPressedGradientEnd
                End If
                Return Color.FromArgb(123, 164, 224)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemPressedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemPressedGradientMiddle
                End If
                ' This Middle is 161,197,249, the same as ImageMarginRevealedGradientMiddle, not
                ' the 203,225,252 used by ImageMarginGradientMiddle. So the pressed item borrows
                ' its Middle from the revealed margin and its ends from the plain margin.
                Return Color.FromArgb(161, 197, 249)
            End Get
        End Property
        ''' <summary>
        ''' MenuItemSelected is a single color rather than a gradient. Its 255,238,194 lies between
        ''' the selected Begin 255,255,222 and Middle 255,225,172, on green (255, 238, 225) and on
        ''' blue (222, 194, 172).
        ''' </summary>
        Public Overrides ReadOnly Property MenuItemSelected() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemSelected
                End If
                Return Color.FromArgb(255, 238, 194)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemSelectedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemSelectedGradientBegin
                End If
                Return Color.FromArgb(255, 255, 222)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemSelectedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemSelectedGradientEnd
                End If
                Return Color.FromArgb(255, 203, 136)
            End Get
        End Property
        ''' <summary>
        ''' These strip and panel gradients run from darker to lighter, 158,190,245 up to
        ''' 196,218,250. ToolStripGradient runs the other way, from 227,239,255 down to 123,164,224.
        ''' </summary>
        Public Overrides ReadOnly Property MenuStripGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuStripGradientBegin
                End If
                ' MenuStrip, RaftingContainer, StatusStrip, ToolStripContentPanel and
                ' ToolStripPanel all run from 158,190,245 to 196,218,250. Editing one of these
                ' pairs alone makes that surface stand apart from the others.
                Return Color.FromArgb(158, 190, 245)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuStripGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuStripGradientEnd
                End If
                Return Color.FromArgb(196, 218, 250)
            End Get
        End Property
        ''' <summary>
        ''' The overflow Begin, 127,177,250, is only 4, 13 and 26 above ToolStripGradientEnd
        ''' (123,164,224). The button starts near the toolbar's final color and then darkens past
        ''' it.
        ''' </summary>
        Public Overrides ReadOnly Property OverflowButtonGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.OverflowButtonGradientBegin
                End If
                ' The overflow button runs from 127,177,250 through 82,127,208 to 0,53,145. Its
                ' End is darker than ToolStripGradientEnd (123,164,224), so the button stays
                ' distinct from the toolbar behind it.
                Return Color.FromArgb(127, 177, 250)
            End Get
        End Property
        ''' <summary>
        ''' OverflowButtonGradientEnd, 0,53,145, is the only gradient stop in the blue table with a
        ''' zero channel. All the other zero channels belong to border properties.
        ''' </summary>
        Public Overrides ReadOnly Property OverflowButtonGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.OverflowButtonGradientEnd
                End If
                Return Color.FromArgb(0, 53, 145)
            End Get
        End Property
        ''' <summary>
        ''' The overflow steps grow toward End. Red falls 45 and then 82 (127, 82, 0), green falls
        ''' 50 and then 74 (177, 127, 53), and blue falls 42 and then 63 (250, 208, 145).
        ''' </summary>
        Public Overrides ReadOnly Property OverflowButtonGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.OverflowButtonGradientMiddle
                End If
                Return Color.FromArgb(82, 127, 208)
            End Get
        End Property
        Public Overrides ReadOnly Property RaftingContainerGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.RaftingContainerGradientBegin
                End If
                Return Color.FromArgb(158, 190, 245)
            End Get
        End Property
        Public Overrides ReadOnly Property RaftingContainerGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.RaftingContainerGradientEnd
                End If
                Return Color.FromArgb(196, 218, 250)
            End Get
        End Property
        Public Overrides ReadOnly Property SeparatorDark() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.SeparatorDark
                End If
                ' SeparatorDark and SeparatorLight are a pair, 106,140,203 and 241,249,255. Keep
                ' the dark one darker than the light one, or the two-tone separator line reverses.
                Return Color.FromArgb(106, 140, 203)
            End Get
        End Property
        Public Overrides ReadOnly Property SeparatorLight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.SeparatorLight
                End If
                Return Color.FromArgb(241, 249, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property StatusStripGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.StatusStripGradientBegin
                End If
                Return Color.FromArgb(158, 190, 245)
            End Get
        End Property
        Public Overrides ReadOnly Property StatusStripGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.StatusStripGradientEnd
                End If
                Return Color.FromArgb(196, 218, 250)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripBorder
                End If
                ' ToolStripBorder 59,97,156 is separate from MenuBorder 0,45,150, so menus and
                ' toolbars can be outlined differently.
                Return Color.FromArgb(59, 97, 156)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripContentPanelGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripContentPanelGradientBegin
                End If
                Return Color.FromArgb(158, 190, 245)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripContentPanelGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripContentPanelGradientEnd
                End If
                Return Color.FromArgb(196, 218, 250)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripDropDownBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripDropDownBackground
                End If
                ' The drop-down background is a neutral 246,246,246. This and GripLight are the
                ' only equal-channel values in the blue table.
                Return Color.FromArgb(246, 246, 246)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripGradientBegin
                End If
                Return Color.FromArgb(227, 239, 255)
            End Get
        End Property
        ''' <summary>
        ''' The toolbar gradient ends well below the lightest strip-background color: 123,164,224
        ''' against 196,218,250, a gap of 73, 54 and 26.
        ''' </summary>
        Public Overrides ReadOnly Property ToolStripGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripGradientEnd
                End If
                Return Color.FromArgb(123, 164, 224)
            End Get
        End Property
        ''' <summary>
        ''' The toolbar Middle barely moves blue in the first half, from 255 to 252, and then drops
        ''' it by 28 to 224. Red and green move more in both halves.
        ''' </summary>
        Public Overrides ReadOnly Property ToolStripGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripGradientMiddle
                End If
                Return Color.FromArgb(203, 225, 252)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripPanelGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripPanelGradientBegin
                End If
                Return Color.FromArgb(158, 190, 245)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripPanelGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripPanelGradientEnd
                End If
                Return Color.FromArgb(196, 218, 250)
            End Get
        End Property
#End Region
    End Class
#End Region

#Region "Olive"

    ''' <summary>
    ''' This is the olive scheme, built the same way as the blue one. Its button gradients, check
    ''' backgrounds and selected menu colors are identical to the blue values. Only the highlights,
    ''' borders, grips, margins, strips, separators and overflow button carry the green tint.
    ''' </summary>
    Public Class Office2003OliveColorTable
        Inherits ProfessionalColorTable
#Region "Olive colors"
        ''' <summary>
        ''' From here through CheckSelectedBackground, every gradient stop and check background
        ''' repeats the blue table's numbers. In this range only the highlight and border properties
        ''' carry olive values.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonCheckedGradientBegin() As System.Drawing.Color
            Get
                ' UseSystemColors is a settable property inherited from ProfessionalColorTable.
                ' One instance can therefore switch between these olive values and the base colors
                ' without being rebuilt.
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedGradientBegin
                End If
                Return Color.FromArgb(255, 223, 154)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonCheckedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedGradientEnd
                End If
                Return Color.FromArgb(255, 166, 76)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonCheckedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedGradientMiddle
                End If
                Return Color.FromArgb(255, 195, 116)
            End Get
        End Property
        ''' <summary>
        ''' The olive highlights are close to grey. 223,227,213 spans only 14 between its highest
        ''' and lowest channel.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonCheckedHighlight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedHighlight
                End If
                ' ButtonCheckedHighlight and ButtonSelectedHighlight both return 223,227,213.
                ' ButtonPressedHighlight is darker at 200,206,182.
                Return Color.FromArgb(223, 227, 213)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonCheckedHighlightBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedHighlightBorder
                End If
                ' ButtonCheckedHighlightBorder and ButtonPressedHighlightBorder share 147,160,112.
                ' ButtonPressedBorder, ButtonSelectedBorder, ButtonSelectedHighlightBorder and
                ' MenuItemBorder use 63,93,56, the same split as in the blue table.
                Return Color.FromArgb(147, 160, 112)
            End Get
        End Property
        ''' <summary>
        ''' ButtonPressedBorder, 63,93,56, is the darkest border in the olive table. It is darker on
        ''' every channel than MenuBorder (117,141,94) and ToolStripBorder (96,128,88).
        ''' </summary>
        Public Overrides ReadOnly Property ButtonPressedBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedBorder
                End If
                Return Color.FromArgb(63, 93, 56)
            End Get
        End Property
        ''' <summary>
        ''' The pressed button stays orange in the olive scheme, with the same 254,128,62 as in the
        ''' blue table. Among the button properties, only borders and highlights change from scheme
        ''' to scheme.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonPressedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedGradientBegin
                End If
                Return Color.FromArgb(254, 128, 62)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonPressedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedGradientEnd
                End If
                Return Color.FromArgb(255, 223, 154)
            End Get
        End Property
        ''' <summary>
        ''' 255,177,109 repeats the blue and silver value. All three copies must be edited together
        ''' if the pressed Middle is retuned.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonPressedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedGradientMiddle
                End If
                Return Color.FromArgb(255, 177, 109)
            End Get
        End Property
        ''' <summary>
        ''' The pressed highlight 200,206,182 is darker than the checked and selected highlight
        ''' 223,227,213 by 23, 21 and 31.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonPressedHighlight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedHighlight
                End If
                Return Color.FromArgb(200, 206, 182)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonPressedHighlightBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedHighlightBorder
                End If
                Return Color.FromArgb(147, 160, 112)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedBorder
                End If
                Return Color.FromArgb(63, 93, 56)
            End Get
        End Property
        ''' <summary>
        ''' The selected gradient and the matching MenuItemSelectedGradient pair use the same
        ''' 255,255,222 to 255,203,136 as the blue table. A hovered item therefore gets identical
        ''' colors in both schemes.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonSelectedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedGradientBegin
                End If
                Return Color.FromArgb(255, 255, 222)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedGradientEnd
                End If
                Return Color.FromArgb(255, 203, 136)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedGradientMiddle
                End If
                Return Color.FromArgb(255, 225, 172)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedHighlight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedHighlight
                End If
                Return Color.FromArgb(223, 227, 213)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedHighlightBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedHighlightBorder
                End If
                Return Color.FromArgb(63, 93, 56)
            End Get
        End Property
        Public Overrides ReadOnly Property CheckBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.CheckBackground
                End If
                Return Color.FromArgb(255, 192, 111)
            End Get
        End Property
        Public Overrides ReadOnly Property CheckPressedBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.CheckPressedBackground
                End If
                Return Color.FromArgb(254, 128, 62)
            End Get
        End Property
        Public Overrides ReadOnly Property CheckSelectedBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.CheckSelectedBackground
                End If
                Return Color.FromArgb(254, 128, 62)
            End Get
        End Property
        ''' <summary>
        ''' GripDark, 81,94,51, is darker on every channel than the 96,128,88 shared by
        ''' SeparatorDark and ToolStripBorder.
        ''' </summary>
        Public Overrides ReadOnly Property GripDark() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.GripDark
                End If
                Return Color.FromArgb(81, 94, 51)
            End Get
        End Property
        Public Overrides ReadOnly Property GripLight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.GripLight
                End If
                Return Color.FromArgb(255, 255, 255)
            End Get
        End Property
        ''' <summary>
        ''' The Begin stop is already at 255 on red and green. This end of the olive margin can only
        ''' be lightened further on blue, which is now 237.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginGradientBegin
                End If
                ' ImageMarginGradient equals ToolStripGradient here too (255,255,237, then
                ' 206,220,167, then 181,196,143).
                Return Color.FromArgb(255, 255, 237)
            End Get
        End Property
        Public Overrides ReadOnly Property ImageMarginGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginGradientEnd
                End If
                Return Color.FromArgb(181, 196, 143)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the blue margin, most of the darkening here happens before Middle. Red falls 49
        ''' from Begin to Middle but only 25 from Middle to End. Green falls 35 and then 24, and
        ''' blue falls 70 and then 24.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginGradientMiddle
                End If
                Return Color.FromArgb(206, 220, 167)
            End Get
        End Property
        ''' <summary>
        ''' The revealed Begin, 230,230,209, is darker than the plain margin Begin 255,255,237 by
        ''' 25, 25 and 28.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginRevealedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginRevealedGradientBegin
                End If
                Return Color.FromArgb(230, 230, 209)
            End Get
        End Property
        ''' <summary>
        ''' The revealed End, 160,177,116, is darker than the plain margin End 181,196,143 by 21, 19
        ''' and 27.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginRevealedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginRevealedGradientEnd
                End If
                Return Color.FromArgb(160, 177, 116)
            End Get
        End Property
        Public Overrides ReadOnly Property ImageMarginRevealedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginRevealedGradientMiddle
                End If
                Return Color.FromArgb(186, 201, 143)
            End Get
        End Property
        ''' <summary>
        ''' MenuBorder, 117,141,94, is lighter than the 63,93,56 item and button border by 54, 48
        ''' and 38. The menu frame is the paler of the two outlines.
        ''' </summary>
        Public Overrides ReadOnly Property MenuBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuBorder
                End If
                Return Color.FromArgb(117, 141, 94)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemBorder
                End If
                Return Color.FromArgb(63, 93, 56)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemPressedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemPressedGradientBegin
                End If
                ' Unlike the blue table, the pressed item's Begin (237,240,214) does not match
                ' ImageMarginGradientBegin (255,255,237). End (181,196,143) still matches
                ' ImageMarginGradientEnd and ToolStripGradientEnd, and Middle (186,201,143)
                ' matches ImageMarginRevealedGradientMiddle.
                Return Color.FromArgb(237, 240, 214)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemPressedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemPressedGradientEnd
                End If
                Return Color.FromArgb(181, 196, 143)
            End Get
        End Property
        ''' <summary>
        ''' This Middle (186,201,143) and the End (181,196,143) differ by 5 on red and green and not
        ''' at all on blue. The lower half of the pressed-item gradient is therefore nearly flat.
        ''' </summary>
        Public Overrides ReadOnly Property MenuItemPressedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemPressedGradientMiddle
                End If
                Return Color.FromArgb(186, 201, 143)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemSelected() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemSelected
                End If
                Return Color.FromArgb(255, 238, 194)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemSelectedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemSelectedGradientBegin
                End If
                Return Color.FromArgb(255, 255, 222)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemSelectedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemSelectedGradientEnd
                End If
                Return Color.FromArgb(255, 203, 136)
            End Get
        End Property
        ''' <summary>
        ''' Begin 217,217,167 is darker than End 242,241,228. These strips therefore run darker to
        ''' lighter, as in the blue table, while ToolStripGradient runs lighter to darker.
        ''' </summary>
        Public Overrides ReadOnly Property MenuStripGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuStripGradientBegin
                End If
                ' The same five strip and panel gradients share 217,217,167 to 242,241,228 in this
                ' table, so they have to be changed as a group.
                Return Color.FromArgb(217, 217, 167)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuStripGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuStripGradientEnd
                End If
                Return Color.FromArgb(242, 241, 228)
            End Get
        End Property
        ''' <summary>
        ''' The overflow Begin, 186,204,150, is only 5, 8 and 7 above ToolStripGradientEnd
        ''' (181,196,143). The button starts almost at the toolbar's final color.
        ''' </summary>
        Public Overrides ReadOnly Property OverflowButtonGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.OverflowButtonGradientBegin
                End If
                Return Color.FromArgb(186, 204, 150)
            End Get
        End Property
        Public Overrides ReadOnly Property OverflowButtonGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.OverflowButtonGradientEnd
                End If
                ' The overflow End is 96,119,107. Blue stays at 107 from Middle to End while red
                ' and green keep falling (141 to 96 and 160 to 119).
                Return Color.FromArgb(96, 119, 107)
            End Get
        End Property
        ''' <summary>
        ''' From Begin to Middle the overflow drops 45, 44 and 43, an almost even step on every
        ''' channel, before blue levels off at 107.
        ''' </summary>
        Public Overrides ReadOnly Property OverflowButtonGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.OverflowButtonGradientMiddle
                End If
                Return Color.FromArgb(141, 160, 107)
            End Get
        End Property
        Public Overrides ReadOnly Property RaftingContainerGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.RaftingContainerGradientBegin
                End If
                Return Color.FromArgb(217, 217, 167)
            End Get
        End Property
        Public Overrides ReadOnly Property RaftingContainerGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.RaftingContainerGradientEnd
                End If
                Return Color.FromArgb(242, 241, 228)
            End Get
        End Property
        ''' <summary>
        ''' The olive separator pair differs by 148, 119 and 134 (96,128,88 against 244,247,222).
        ''' That is a wider spread on blue than in the blue table, where 106,140,203 against
        ''' 241,249,255 gives 135, 109 and 52.
        ''' </summary>
        Public Overrides ReadOnly Property SeparatorDark() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.SeparatorDark
                End If
                Return Color.FromArgb(96, 128, 88)
            End Get
        End Property
        Public Overrides ReadOnly Property SeparatorLight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.SeparatorLight
                End If
                Return Color.FromArgb(244, 247, 222)
            End Get
        End Property
        Public Overrides ReadOnly Property StatusStripGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.StatusStripGradientBegin
                End If
                Return Color.FromArgb(217, 217, 167)
            End Get
        End Property
        Public Overrides ReadOnly Property StatusStripGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.StatusStripGradientEnd
                End If
                Return Color.FromArgb(242, 241, 228)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripBorder
                End If
                ' ToolStripBorder and SeparatorDark both return 96,128,88. MenuBorder is lighter
                ' at 117,141,94.
                Return Color.FromArgb(96, 128, 88)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripContentPanelGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripContentPanelGradientBegin
                End If
                Return Color.FromArgb(217, 217, 167)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripContentPanelGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripContentPanelGradientEnd
                End If
                Return Color.FromArgb(242, 241, 228)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripDropDownBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripDropDownBackground
                End If
                ' The drop-down background 244,244,238 is nearly neutral, with 6 less blue than
                ' red and green.
                Return Color.FromArgb(244, 244, 238)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripGradientBegin
                End If
                Return Color.FromArgb(255, 255, 237)
            End Get
        End Property
        ''' <summary>
        ''' The toolbar gradient ends at 181,196,143, which is 61, 45 and 85 darker than the strip
        ''' End 242,241,228.
        ''' </summary>
        Public Overrides ReadOnly Property ToolStripGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripGradientEnd
                End If
                Return Color.FromArgb(181, 196, 143)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripGradientMiddle
                End If
                Return Color.FromArgb(206, 220, 167)
            End Get
        End Property
        ''' <summary>
        ''' The five olive strip and panel gradients use the same pair. Their End, 242,241,228, is
        ''' not neutral: its blue is 13 below its green.
        ''' </summary>
        Public Overrides ReadOnly Property ToolStripPanelGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripPanelGradientBegin
                End If
                Return Color.FromArgb(217, 217, 167)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripPanelGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripPanelGradientEnd
                End If
                Return Color.FromArgb(242, 241, 228)
            End Get
        End Property
#End Region
    End Class
#End Region

#Region "Silver"
    ''' <summary>
    ''' This is the silver scheme. It shares the orange button and check family with the blue and
    ''' olive tables, and uses blue-grey values for the highlights, borders, grips, margins, strips,
    ''' separators and overflow button.
    ''' </summary>
    Public Class Office2003SilverColorTable
        Inherits ProfessionalColorTable
#Region "Silver Colors"
        ''' <summary>
        ''' The three checked stops, the three pressed stops, the three selected stops and the three
        ''' check backgrounds all repeat the blue values. The silver values begin with the
        ''' highlights.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonCheckedGradientBegin() As System.Drawing.Color
            Get
                ' With UseSystemColors set, every override in each of the four classes falls back
                ' to MyBase, and each class inherits ProfessionalColorTable directly. An instance
                ' of any of them then reports the same colors as a plain ProfessionalColorTable
                ' with that flag set.
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedGradientBegin
                End If
                Return Color.FromArgb(255, 223, 154)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonCheckedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedGradientEnd
                End If
                Return Color.FromArgb(255, 166, 76)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonCheckedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedGradientMiddle
                End If
                Return Color.FromArgb(255, 195, 116)
            End Get
        End Property
        ''' <summary>
        ''' The silver highlights are nearly neutral. 231,232,235 spans only 4 across its channels,
        ''' and the pressed 215,216,222 spans 7.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonCheckedHighlight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedHighlight
                End If
                ' ButtonCheckedHighlight and ButtonSelectedHighlight both return 231,232,235.
                ' ButtonPressedHighlight is darker at 215,216,222.
                Return Color.FromArgb(231, 232, 235)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonCheckedHighlightBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedHighlightBorder
                End If
                ' The highlight borders share 178,180,191, while ButtonPressedBorder,
                ' ButtonSelectedBorder, ButtonSelectedHighlightBorder and MenuItemBorder share
                ' 75,75,111.
                Return Color.FromArgb(178, 180, 191)
            End Get
        End Property
        ''' <summary>
        ''' ButtonPressedBorder, 75,75,111, is darker than the 124,124,148 shared by MenuBorder and
        ''' ToolStripBorder by 49, 49 and 37.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonPressedBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedBorder
                End If
                Return Color.FromArgb(75, 75, 111)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonPressedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedGradientBegin
                End If
                Return Color.FromArgb(254, 128, 62)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonPressedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedGradientEnd
                End If
                Return Color.FromArgb(255, 223, 154)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonPressedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedGradientMiddle
                End If
                Return Color.FromArgb(255, 177, 109)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonPressedHighlight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedHighlight
                End If
                ' The pressed highlight is darker than 231,232,235 by 16, 16 and 13. That is a
                ' much smaller step than the blue table's 45, 32 and 12, so pressed and hovered
                ' highlights sit closer together in this scheme.
                Return Color.FromArgb(215, 216, 222)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonPressedHighlightBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedHighlightBorder
                End If
                Return Color.FromArgb(178, 180, 191)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedBorder
                End If
                Return Color.FromArgb(75, 75, 111)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedGradientBegin
                End If
                Return Color.FromArgb(255, 255, 222)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedGradientEnd
                End If
                Return Color.FromArgb(255, 203, 136)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedGradientMiddle
                End If
                Return Color.FromArgb(255, 225, 172)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedHighlight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedHighlight
                End If
                Return Color.FromArgb(231, 232, 235)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedHighlightBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedHighlightBorder
                End If
                Return Color.FromArgb(75, 75, 111)
            End Get
        End Property
        Public Overrides ReadOnly Property CheckBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.CheckBackground
                End If
                Return Color.FromArgb(255, 192, 111)
            End Get
        End Property
        Public Overrides ReadOnly Property CheckPressedBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.CheckPressedBackground
                End If
                Return Color.FromArgb(254, 128, 62)
            End Get
        End Property
        Public Overrides ReadOnly Property CheckSelectedBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.CheckSelectedBackground
                End If
                Return Color.FromArgb(254, 128, 62)
            End Get
        End Property
        ''' <summary>
        ''' GripDark, 84,84,117, is darker on every channel than SeparatorDark (110,109,143) and
        ''' ToolStripBorder (124,124,148).
        ''' </summary>
        Public Overrides ReadOnly Property GripDark() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.GripDark
                End If
                Return Color.FromArgb(84, 84, 117)
            End Get
        End Property
        Public Overrides ReadOnly Property GripLight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.GripLight
                End If
                Return Color.FromArgb(255, 255, 255)
            End Get
        End Property
        ''' <summary>
        ''' The Begin stop, 249,249,255, holds blue at the maximum. This is the reverse of the olive
        ''' Begin, where red and green sit at 255.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginGradientBegin
                End If
                ' ImageMarginGradient equals ToolStripGradient (249,249,255, then 225,226,236,
                ' then 147,145,176).
                Return Color.FromArgb(249, 249, 255)
            End Get
        End Property
        ''' <summary>
        ''' From Begin to this End, red and green fall by 102 and 104 but blue only by 79. The
        ''' gradient becomes bluer as it darkens.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginGradientEnd
                End If
                Return Color.FromArgb(147, 145, 176)
            End Get
        End Property
        ''' <summary>
        ''' Begin to Middle drops 24, 23 and 19, and Middle to End drops 78, 81 and 60. As in the
        ''' blue table, most of the darkening falls in the second half.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginGradientMiddle
                End If
                Return Color.FromArgb(225, 226, 236)
            End Get
        End Property
        ''' <summary>
        ''' The revealed Begin, 215,215,226, is darker than the plain margin Begin 249,249,255 by
        ''' 34, 34 and 29.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginRevealedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginRevealedGradientBegin
                End If
                Return Color.FromArgb(215, 215, 226)
            End Get
        End Property
        ''' <summary>
        ''' The revealed End, 118,116,151, is darker than the plain margin End 147,145,176 by 29, 29
        ''' and 25.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginRevealedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginRevealedGradientEnd
                End If
                Return Color.FromArgb(118, 116, 151)
            End Get
        End Property
        Public Overrides ReadOnly Property ImageMarginRevealedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginRevealedGradientMiddle
                End If
                Return Color.FromArgb(184, 185, 202)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuBorder
                End If
                ' MenuBorder and ToolStripBorder both return 124,124,148 in this table, whereas
                ' the blue and olive tables give them different values.
                Return Color.FromArgb(124, 124, 148)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemBorder
                End If
                Return Color.FromArgb(75, 75, 111)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemPressedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemPressedGradientBegin
                End If
                ' None of the silver pressed-item stops match the image margin ends. Begin is
                ' 232,233,242 against 249,249,255, and End is 172,170,194 against 147,145,176.
                ' Only Middle (184,185,202) is shared, with ImageMarginRevealedGradientMiddle.
                Return Color.FromArgb(232, 233, 242)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemPressedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemPressedGradientEnd
                End If
                Return Color.FromArgb(172, 170, 194)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemPressedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemPressedGradientMiddle
                End If
                Return Color.FromArgb(184, 185, 202)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemSelected() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemSelected
                End If
                Return Color.FromArgb(255, 238, 194)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemSelectedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemSelectedGradientBegin
                End If
                Return Color.FromArgb(255, 255, 222)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemSelectedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemSelectedGradientEnd
                End If
                Return Color.FromArgb(255, 203, 136)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuStripGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuStripGradientBegin
                End If
                ' In the silver table the five strip and panel gradients share 215,215,229 to
                ' 243,243,247.
                Return Color.FromArgb(215, 215, 229)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuStripGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuStripGradientEnd
                End If
                Return Color.FromArgb(243, 243, 247)
            End Get
        End Property
        ''' <summary>
        ''' The overflow Begin, 186,185,206, is close to but not equal to the 184,185,202 used by
        ''' the revealed margin Middle and the pressed-item Middle. It differs by 2, 0 and 4.
        ''' </summary>
        Public Overrides ReadOnly Property OverflowButtonGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.OverflowButtonGradientBegin
                End If
                Return Color.FromArgb(186, 185, 206)
            End Get
        End Property
        ''' <summary>
        ''' The overflow End, 118,116,146, differs from ImageMarginRevealedGradientEnd (118,116,151)
        ''' only in blue, by 5. A search for either triple will miss the other.
        ''' </summary>
        Public Overrides ReadOnly Property OverflowButtonGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.OverflowButtonGradientEnd
                End If
                ' The overflow button runs from 186,185,206 through 156,155,180 to 118,116,146,
                ' getting darker on every channel.
                Return Color.FromArgb(118, 116, 146)
            End Get
        End Property
        ''' <summary>
        ''' Begin to Middle drops 30, 30 and 26, and Middle to End drops 38, 39 and 34. The silver
        ''' overflow darkens more evenly than the blue one.
        ''' </summary>
        Public Overrides ReadOnly Property OverflowButtonGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.OverflowButtonGradientMiddle
                End If
                Return Color.FromArgb(156, 155, 180)
            End Get
        End Property
        Public Overrides ReadOnly Property RaftingContainerGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.RaftingContainerGradientBegin
                End If
                Return Color.FromArgb(215, 215, 229)
            End Get
        End Property
        Public Overrides ReadOnly Property RaftingContainerGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.RaftingContainerGradientEnd
                End If
                Return Color.FromArgb(243, 243, 247)
            End Get
        End Property
        ''' <summary>
        ''' The gap from SeparatorDark (110,109,143) to the white SeparatorLight is 145, 146 and
        ''' 112. Blue is the channel with the smallest contrast.
        ''' </summary>
        Public Overrides ReadOnly Property SeparatorDark() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.SeparatorDark
                End If
                Return Color.FromArgb(110, 109, 143)
            End Get
        End Property
        Public Overrides ReadOnly Property SeparatorLight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.SeparatorLight
                End If
                ' SeparatorLight is plain white here, whereas the blue and olive tables tint it
                ' (241,249,255 and 244,247,222).
                Return Color.FromArgb(255, 255, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property StatusStripGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.StatusStripGradientBegin
                End If
                Return Color.FromArgb(215, 215, 229)
            End Get
        End Property
        Public Overrides ReadOnly Property StatusStripGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.StatusStripGradientEnd
                End If
                Return Color.FromArgb(243, 243, 247)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripBorder
                End If
                Return Color.FromArgb(124, 124, 148)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripContentPanelGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripContentPanelGradientBegin
                End If
                Return Color.FromArgb(215, 215, 229)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripContentPanelGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripContentPanelGradientEnd
                End If
                Return Color.FromArgb(243, 243, 247)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripDropDownBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripDropDownBackground
                End If
                ' The drop-down background 253,250,255 is almost white, with 3 less green.
                Return Color.FromArgb(253, 250, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripGradientBegin
                End If
                Return Color.FromArgb(249, 249, 255)
            End Get
        End Property
        ''' <summary>
        ''' The toolbar gradient ends at 147,145,176, which is 96, 98 and 71 darker than the strip
        ''' End 243,243,247.
        ''' </summary>
        Public Overrides ReadOnly Property ToolStripGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripGradientEnd
                End If
                Return Color.FromArgb(147, 145, 176)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripGradientMiddle
                End If
                Return Color.FromArgb(225, 226, 236)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripPanelGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripPanelGradientBegin
                End If
                Return Color.FromArgb(215, 215, 229)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripPanelGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripPanelGradientEnd
                End If
                Return Color.FromArgb(243, 243, 247)
            End Get
        End Property
#End Region
    End Class
#End Region

    ''' <summary>
    ''' This table uses neutral greys for surfaces and one blue family for hover, press and borders.
    ''' Several gradients have equal or nearly equal stops, so those fills render flat. Its button
    ''' and check colors do not follow the orange family shared by the other three tables.
    ''' </summary>
    Public Class Windows7ColorTable


        Inherits ProfessionalColorTable
#Region "XP Colors"
        ''' <summary>
        ''' All three checked stops are 196,225,255, so the checked fill is flat, like the pressed
        ''' and selected fills. Seven properties in this table return that triple: the three checked
        ''' stops, both the checked and selected highlights, CheckBackground and MenuItemSelected.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonCheckedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedGradientBegin
                End If
                Return Color.FromArgb(196, 225, 255)
            End Get
        End Property
        ''' <summary>
        ''' Changing only one of the three checked stops would turn this flat fill into a real
        ''' gradient. All three have to change together for the fill to stay flat.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonCheckedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedGradientEnd
                End If
                Return Color.FromArgb(196, 225, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonCheckedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedGradientMiddle
                End If
                Return Color.FromArgb(196, 225, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonCheckedHighlight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedHighlight
                End If
                ' 196,225,255 is shared by ButtonCheckedHighlight, ButtonSelectedHighlight,
                ' CheckBackground and MenuItemSelected. Changing it here alone makes the checked
                ' highlight stop matching the hovered menu item.
                Return Color.FromArgb(196, 225, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonCheckedHighlightBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonCheckedHighlightBorder
                End If
                ' In this table 51,153,255 is the only border color used for buttons and menu
                ' items. It is returned by ButtonCheckedHighlightBorder, ButtonPressedBorder,
                ' ButtonPressedHighlightBorder, ButtonSelectedBorder,
                ' ButtonSelectedHighlightBorder and MenuItemBorder, so one accent change has to be
                ' made in all six.
                Return Color.FromArgb(51, 153, 255)
            End Get
        End Property
        ''' <summary>
        ''' The checked, pressed and selected borders all return 51,153,255. In this table those
        ''' states are distinguished only by their fills, not by their outlines.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonPressedBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedBorder
                End If
                Return Color.FromArgb(51, 153, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonPressedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedGradientBegin
                End If
                ' ButtonPressedGradient Begin, Middle and End all return 153,204,255, so the
                ' pressed fill is flat. CheckPressedBackground and CheckSelectedBackground return
                ' the same triple, so a pressed button and a checked item's pressed or selected
                ' mark share one color.
                Return Color.FromArgb(153, 204, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonPressedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedGradientEnd
                End If
                Return Color.FromArgb(153, 204, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonPressedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedGradientMiddle
                End If
                Return Color.FromArgb(153, 204, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonPressedHighlight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedHighlight
                End If
                ' ButtonPressedHighlight is 152,203,255, one lower on each channel than the
                ' 153,204,255 used for the pressed fill and the pressed check backgrounds. A
                ' search for one triple will not find the other, so a change to the pressed blue
                ' has to cover both by hand.
                Return Color.FromArgb(152, 203, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonPressedHighlightBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonPressedHighlightBorder
                End If
                Return Color.FromArgb(51, 153, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedBorder
                End If
                Return Color.FromArgb(51, 153, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedGradientBegin
                End If
                ' ButtonSelectedGradient Begin, Middle and End are all 194,224,255, so a hovered
                ' button gets a flat fill with no visible gradient. MenuItemSelectedGradientBegin
                ' and End reuse the same triple. MenuItemSelected differs from it by 2,1,0
                ' (196,225,255), so the two selection colors are close but not identical.
                Return Color.FromArgb(194, 224, 255)
            End Get
        End Property
        ''' <summary>
        ''' The hovered fill 194,224,255 is lighter than the pressed fill 153,204,255 by 41 on red
        ''' and 20 on green. Blue is 255 in both, so hover and press differ on only two channels.
        ''' </summary>
        Public Overrides ReadOnly Property ButtonSelectedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedGradientEnd
                End If
                Return Color.FromArgb(194, 224, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedGradientMiddle
                End If
                Return Color.FromArgb(194, 224, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedHighlight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedHighlight
                End If
                Return Color.FromArgb(196, 225, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ButtonSelectedHighlightBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ButtonSelectedHighlightBorder
                End If
                Return Color.FromArgb(51, 153, 255)
            End Get
        End Property
        ''' <summary>
        ''' CheckBackground, 196,225,255, is lighter than the 153,204,255 returned by
        ''' CheckPressedBackground and CheckSelectedBackground by 43 on red and 21 on green.
        ''' </summary>
        Public Overrides ReadOnly Property CheckBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.CheckBackground
                End If
                Return Color.FromArgb(196, 225, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property CheckPressedBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.CheckPressedBackground
                End If
                Return Color.FromArgb(153, 204, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property CheckSelectedBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.CheckSelectedBackground
                End If
                Return Color.FromArgb(153, 204, 255)
            End Get
        End Property
        ''' <summary>
        ''' As in the other three tables, GripDark (184) is darker than both SeparatorDark (189) and
        ''' ToolStripBorder (242).
        ''' </summary>
        Public Overrides ReadOnly Property GripDark() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.GripDark
                End If
                ' GripDark 184 grey is neutral, not the blue accent.
                Return Color.FromArgb(184, 184, 184)
            End Get
        End Property
        Public Overrides ReadOnly Property GripLight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.GripLight
                End If
                Return Color.FromArgb(255, 255, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property ImageMarginGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginGradientBegin
                End If
                ' ImageMarginGradient equals ToolStripGradient (252, then 248, then 240 on every
                ' channel), so both are neutral greys.
                Return Color.FromArgb(252, 252, 252)
            End Get
        End Property
        ''' <summary>
        ''' The toolbar and margin gradients end at 240, the same grey the five strip and panel
        ''' gradients start from.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginGradientEnd
                End If
                Return Color.FromArgb(240, 240, 240)
            End Get
        End Property
        Public Overrides ReadOnly Property ImageMarginGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginGradientMiddle
                End If
                Return Color.FromArgb(248, 248, 248)
            End Get
        End Property
        ''' <summary>
        ''' The revealed margin, 249 then 245 then 242, sits 3 below the plain margin at Begin and
        ''' Middle (252, 248). At End it is 2 above the plain End of 240.
        ''' </summary>
        Public Overrides ReadOnly Property ImageMarginRevealedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginRevealedGradientBegin
                End If
                Return Color.FromArgb(249, 249, 249)
            End Get
        End Property
        Public Overrides ReadOnly Property ImageMarginRevealedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginRevealedGradientEnd
                End If
                Return Color.FromArgb(242, 242, 242)
            End Get
        End Property
        Public Overrides ReadOnly Property ImageMarginRevealedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ImageMarginRevealedGradientMiddle
                End If
                Return Color.FromArgb(245, 245, 245)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuBorder
                End If
                ' MenuBorder is a neutral 128 grey, not the 51,153,255 accent used for item and
                ' button borders.
                Return Color.FromArgb(128, 128, 128)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemBorder
                End If
                Return Color.FromArgb(51, 153, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemPressedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemPressedGradientBegin
                End If
                ' The pressed top-level item runs 252 at Begin, 245 at Middle and 248 at End.
                ' Middle is darker than both ends, so this fill dips and then rises instead of
                ' running one way. It is the only gradient in the file whose Middle does not sit
                ' between Begin and End.
                Return Color.FromArgb(252, 252, 252)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemPressedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemPressedGradientEnd
                End If
                Return Color.FromArgb(248, 248, 248)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemPressedGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemPressedGradientMiddle
                End If
                Return Color.FromArgb(245, 245, 245)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemSelected() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemSelected
                End If
                ' MenuItemSelected matches ButtonCheckedHighlight and CheckBackground
                ' (196,225,255) rather than the 194,224,255 of the selected gradients.
                Return Color.FromArgb(196, 225, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemSelectedGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemSelectedGradientBegin
                End If
                Return Color.FromArgb(194, 224, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemSelectedGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuItemSelectedGradientEnd
                End If
                Return Color.FromArgb(194, 224, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuStripGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuStripGradientBegin
                End If
                ' MenuStrip, RaftingContainer, StatusStrip, ToolStripContentPanel and
                ' ToolStripPanel share 240 to 252. This runs darker to lighter, the opposite
                ' direction to ToolStripGradient, which goes from 252 to 240.
                Return Color.FromArgb(240, 240, 240)
            End Get
        End Property
        Public Overrides ReadOnly Property MenuStripGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.MenuStripGradientEnd
                End If
                Return Color.FromArgb(252, 252, 252)
            End Get
        End Property
        ''' <summary>
        ''' The overflow Begin, 245, equals MenuItemPressedGradientMiddle and
        ''' ImageMarginRevealedGradientMiddle.
        ''' </summary>
        Public Overrides ReadOnly Property OverflowButtonGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.OverflowButtonGradientBegin
                End If
                Return Color.FromArgb(245, 245, 245)
            End Get
        End Property
        Public Overrides ReadOnly Property OverflowButtonGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.OverflowButtonGradientEnd
                End If
                ' The overflow button holds near 245 and 242 and then drops to 160 at End, far
                ' darker than anything else on the strip.
                Return Color.FromArgb(160, 160, 160)
            End Get
        End Property
        ''' <summary>
        ''' The overflow falls only 3 from Begin to Middle (245 to 242) and then 82 from Middle to
        ''' End (242 to 160). Nearly all of its darkening is in the second half.
        ''' </summary>
        Public Overrides ReadOnly Property OverflowButtonGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.OverflowButtonGradientMiddle
                End If
                Return Color.FromArgb(242, 242, 242)
            End Get
        End Property
        Public Overrides ReadOnly Property RaftingContainerGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.RaftingContainerGradientBegin
                End If
                Return Color.FromArgb(240, 240, 240)
            End Get
        End Property
        Public Overrides ReadOnly Property RaftingContainerGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.RaftingContainerGradientEnd
                End If
                Return Color.FromArgb(252, 252, 252)
            End Get
        End Property
        Public Overrides ReadOnly Property SeparatorDark() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.SeparatorDark
                End If
                ' The separator pair is 189 grey and white, neutral like the rest of this table's
                ' surfaces.
                Return Color.FromArgb(189, 189, 189)
            End Get
        End Property
        Public Overrides ReadOnly Property SeparatorLight() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.SeparatorLight
                End If
                Return Color.FromArgb(255, 255, 255)
            End Get
        End Property
        Public Overrides ReadOnly Property StatusStripGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.StatusStripGradientBegin
                End If
                Return Color.FromArgb(240, 240, 240)
            End Get
        End Property
        Public Overrides ReadOnly Property StatusStripGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.StatusStripGradientEnd
                End If
                Return Color.FromArgb(252, 252, 252)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripBorder() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripBorder
                End If
                ' ToolStripBorder 242,242,242 lies inside the 240 to 252 range of the strip
                ' backgrounds, so the toolbar outline differs from its fill by only a few levels.
                ' It also equals OverflowButtonGradientMiddle and ImageMarginRevealedGradientEnd.
                Return Color.FromArgb(242, 242, 242)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripContentPanelGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripContentPanelGradientBegin
                End If
                Return Color.FromArgb(240, 240, 240)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripContentPanelGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripContentPanelGradientEnd
                End If
                Return Color.FromArgb(252, 252, 252)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripDropDownBackground() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripDropDownBackground
                End If
                ' The drop-down background 253 is lighter than every strip gradient stop (240 to
                ' 252), so a drop-down stays just brighter than the bar it opens from.
                Return Color.FromArgb(253, 253, 253)
            End Get
        End Property
        ''' <summary>
        ''' The toolbar gradient steps down by 4 and then by 8 (252, 248, 240). It is the mildest
        ''' toolbar gradient of the four tables.
        ''' </summary>
        Public Overrides ReadOnly Property ToolStripGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripGradientBegin
                End If
                Return Color.FromArgb(252, 252, 252)
            End Get
        End Property
        ''' <summary>
        ''' The toolbar End, 240, is only 12 below the strip End of 252. The other tables leave gaps
        ''' of 73,54,26 in blue, 61,45,85 in olive and 96,98,71 in silver.
        ''' </summary>
        Public Overrides ReadOnly Property ToolStripGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripGradientEnd
                End If
                Return Color.FromArgb(240, 240, 240)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripGradientMiddle() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripGradientMiddle
                End If
                Return Color.FromArgb(248, 248, 248)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripPanelGradientBegin() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripPanelGradientBegin
                End If
                Return Color.FromArgb(240, 240, 240)
            End Get
        End Property
        Public Overrides ReadOnly Property ToolStripPanelGradientEnd() As System.Drawing.Color
            Get
                If UseSystemColors Then
                    Return MyBase.ToolStripPanelGradientEnd
                End If
                Return Color.FromArgb(252, 252, 252)
            End Get
        End Property
#End Region

    End Class

End Class
