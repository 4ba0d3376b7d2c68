Namespace Html.CSS
''' <summary>
''' Each field holds a complete CSS colour declaration for direct concatenation. The first six end
''' with spaces and the last three do not, which CSS ignores.
''' </summary>
Public Class HTML_fore_color_tex
    Public forecolorred, forecolorgreen, forecoloryellow, forecolorblue, forecolorblack, forecolorpink _
    As String
    Public forecolororange As String
    Public forecolorgold As String
    Public forecolorgrey As String
    Public Sub New()
        With Me
            .forecolorblack = "color:  #000000;  "
            .forecolorblue = "color:  #0000FF;  "
            .forecolorgreen = "color:  #00FF00;  "
            .forecolorpink = "color:  #FF00FF;  "
            .forecolorred = "color:  #FF0000;  "
            .forecoloryellow = "color:  #FFFF00;  "
            .forecolororange = "color:  #FF8000;"
            .forecolorgold = "color:  #CC9900;"
            .forecolorgrey = "color:  #666666;"
        End With
    End Sub
End Class
''' <summary>
''' Pixel font-size declarations with a leading space, appended after colour and family inside the
''' body,td,th rule.
''' </summary>
Public Class HTML_font_size
    Public FS_9, FS_10, FS_12, FS_14, FS_16, FS_18, FS_24, FS_36 As String
    Public Sub New()
        With Me
            .FS_9 = " font-size: 9px;"
            .FS_10 = " font-size: 10px;"
            .FS_12 = " font-size: 12px;"
            .FS_14 = " font-size: 14px;"
            .FS_16 = " font-size: 16px;"
            .FS_18 = " font-size: 18px;"
            .FS_24 = " font-size: 24px;"
            .FS_36 = " font-size: 36px;"
        End With
    End Sub
End Class
''' <summary>
''' Font-family declarations. Multi-word family names are written unquoted, as CSS allows.
''' </summary>
Public Class HTML_Font_family
    Public Arial_base, TimesNewRoman_base, Georgia_base, ComicSans_base, Tahoma_base As String
    Public Sub New()
        Arial_base = "font-family: Arial, Helvetica, sans-serif;"
        TimesNewRoman_base = "font-family: Times New Roman ;"
        Georgia_base = "font-family: Georgia ;"
        ComicSans_base = "font-family: Comic Sans MS ;"
        Tahoma_base = "font-family: Tahoma ;"
    End Sub
End Class
''' <summary>
''' Each value ends with "}" because F_CREATE_DOCUMENT opens "body {" and relies on the background
''' value to close that rule.
''' </summary>
Public Class HTML_back_ground_page
    Public Black, White, Blue, DarkSlateGray, DarkGreen As String
    Public Sub New()
        With Me
            .Black = "background-color:#000000;}"
            .White = "background-color:#FFFFFF;}"
            .Blue = "background-color:#0000CC;}"
            .DarkSlateGray = "background-color:#336699;}"
            .DarkGreen = "background-color:#003300;}"
        End With
    End Sub
End Class
End Namespace
