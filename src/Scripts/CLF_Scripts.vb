Option Explicit On
Imports ZenteDex.Html.CSS


Namespace Scripts

''' <summary>
''' Builds the effect catalogue and maps an entry's Code to the HTML/CSS value, seconds, script file
''' name or screen size it stands for. Lookups are plain string comparisons, case-sensitive, against
''' enum member names.
''' </summary>
Public Class CLF_Scripts

#Region "ESTRUCTURAS"


''' <summary>
''' Markers wrapped around every code by the F_create_string_* functions, and the spacing is part of
''' the output. For fx_rain the result is " &lt;st&gt;   fx_rain  &lt;nd&gt; ": three spaces after
''' &lt;st&gt;, two before &lt;nd&gt;, one trailing.
''' </summary>
Dim start As String = " <st>  "
''' <summary>
''' Both markers are instance fields, so all eleven F_create_string_* functions need a CLF_Scripts
''' instance. Editing either value changes every marker string built afterwards, while text built
''' earlier keeps the old spacing.
''' </summary>
Dim endd As String = " <nd> "
''' <summary>
''' Every builder stamps one of these eleven members into Estructura_logica_script.Type, and each
''' member is used by exactly one builder. The implicit values run from 0 to 10 in declaration
''' order, and nothing in this class reads them as numbers.
''' </summary>
Public Enum Enumeracion_acciones_tipos_script As Integer


    ''' <summary>
    ''' Stamped by F_create_scripts_change_fore_color. F_Result_change_fore_color resolves these
    ''' entries.
    ''' </summary>
    fore_color_changed

    ''' <summary>
    ''' Stamped by F_create_scripts_change_back_color. F_change_back_color resolves these entries.
    ''' </summary>
    back_color_changed

    ''' <summary>
    ''' Stamped by F_create_scripts_emoticon, the only builder that reads the disk and the only one
    ''' that sets Carpeta. F_insert_script_emoti_image resolves these entries.
    ''' </summary>
    emoticon

    ''' <summary>
    ''' Stamped by F_create_scripts_size_screen. F_result_size_screen turns such a Code back into an
    ''' E_size_screen member.
    ''' </summary>
    size_screen


    ''' <summary>
    ''' Stamped by F_create_scripts_size_font. F_result_size_font resolves these entries.
    ''' </summary>
    size_font


    ''' <summary>
    ''' Stamped by F_create_scripts_type_font. F_result_name_type_font resolves these entries.
    ''' </summary>
    type_font

    ''' <summary>
    ''' Stamped by F_create_scripts_sound. Playback goes through S_play_sound_script, which takes an
    ''' E_sounds_script member, not a catalogue entry.
    ''' </summary>
    sound_script

    ''' <summary>
    ''' Stamped by F_create_scripts_autodestruction_msg. F_result_seconds_for_autodestruction_msg
    ''' converts such a Code to seconds.
    ''' </summary>
    auto_destruction_msg

    ''' <summary>
    ''' Stamped by F_create_scripts_protected_document, whose table holds a single entry.
    ''' </summary>
    protected_document

    ''' <summary>
    ''' Stamped by F_create_scripts_glass_wall. F_result_seconds_for_closed_Glass_Wall converts such
    ''' a Code to seconds.
    ''' </summary>
    glass_wall

    ''' <summary>
    ''' Stamped by F_create_scripts_FX. F_result_Fx_JavaScript maps such a Code to a script file
    ''' name.
    ''' </summary>
    fx_script


End Enum


''' <summary>
''' Enum member names are the effect codes, because builders, marker strings and lookups all use
''' ToString. Renaming a member changes its code, and text already built with the old name no longer
''' matches any lookup.
''' </summary>
Public Class Biblioteca_tipos_script


    ''' <summary>
    ''' A new member also needs an entry in F_create_scripts_FX and a branch in
    ''' F_result_Fx_JavaScript. Without the branch its code maps to "error-script".
    ''' </summary>
    Public Enum E_fx_scripts As Integer

        ''' <summary>
        ''' F_result_Fx_JavaScript maps this code to "cuore.js".
        ''' </summary>
        fx_cuore

        ''' <summary>
        ''' F_result_Fx_JavaScript maps this code to "stars.js".
        ''' </summary>
        fx_stars

        ''' <summary>
        ''' F_result_Fx_JavaScript maps this code to "fall.js".
        ''' </summary>
        fx_fall

        ''' <summary>
        ''' Maps to "lluvia.js", a file name that does not follow the member name. Renaming the
        ''' member leaves the file name unchanged, and the reverse is also true.
        ''' </summary>
        fx_rain

        ''' <summary>
        ''' F_result_Fx_JavaScript maps this code to "colors.js".
        ''' </summary>
        fx_colors

        ''' <summary>
        ''' Maps to "sfera.js", not to a name derived from colors2. If either side changes, the
        ''' branch in F_result_Fx_JavaScript has to change with it.
        ''' </summary>
        fx_colors2

    End Enum

    ''' <summary>
    ''' A new colour needs an entry in F_create_scripts_change_fore_color and a branch in
    ''' F_Result_change_fore_color. Without the branch the code renders as black.
    ''' </summary>
    Public Enum E_change_fore_color As Integer


        ''' <summary>
        ''' F_Result_change_fore_color maps each fore colour code to the HTML_fore_color_tex
        ''' property of the same name. For example, forecolorred reads COLECCION.forecolorred.
        ''' </summary>
        forecolorred

        forecolorgreen

        forecoloryellow

        forecolorblue

        ''' <summary>
        ''' The value of forecolorblack is also what any unmatched code gets, so the output alone
        ''' cannot show whether a code matched.
        ''' </summary>
        forecolorblack

        forecolorpink

        forecolororange

        forecolorgold

        ''' <summary>
        ''' Mapped to the property spelled forecolorgrey on HTML_fore_color_tex, so searching for
        ''' the member name alone misses that branch.
        ''' </summary>
        forecolorgray


    End Enum

    ''' <summary>
    ''' A new colour needs an entry in F_create_scripts_change_back_color and a branch in
    ''' F_change_back_color. Without the branch the code renders as White.
    ''' </summary>
    Public Enum E_change_back_color As Integer


        ''' <summary>
        ''' F_change_back_color maps this code to HTML_back_ground_page.Black.
        ''' </summary>
        backcolorblack

        ''' <summary>
        ''' Maps to White, which is also the value returned for codes that match no branch.
        ''' </summary>
        backcolorwhite

        ''' <summary>
        ''' Maps to the Blue property, not to a property named after the member.
        ''' </summary>
        backcolorblueblack

        ''' <summary>
        ''' Maps to the DarkSlateGray property.
        ''' </summary>
        backcolorddark

        ''' <summary>
        ''' Maps to the DarkGreen property.
        ''' </summary>
        backcolorgreen


    End Enum

    ''' <summary>
    ''' The explicit values equal the point size, but codes still come from the member names.
    ''' fontsize9 yields the code "fontsize9", not "9".
    ''' </summary>
    Public Enum E_size_font As Integer


        ''' <summary>
        ''' F_result_size_font maps this code to HTML_font_size.FS_9. Each other member maps to the
        ''' FS_ property with its own number, so fontsize36 maps to FS_36.
        ''' </summary>
        fontsize9 = 9

        fontsize10 = 10

        fontsize12 = 12

        fontsize14 = 14

        fontsize16 = 16

        fontsize18 = 18

        fontsize24 = 24

        fontsize36 = 36


    End Enum

    ''' <summary>
    ''' A new font needs an entry in F_create_scripts_type_font and a branch in
    ''' F_result_name_type_font. Without the branch the code renders as Arial_base.
    ''' </summary>
    Public Enum E_type_font As Integer


        ''' <summary>
        ''' F_result_name_type_font maps this code to HTML_Font_family.Arial_base, the same value
        ''' unmatched codes get.
        ''' </summary>
        arial

        ''' <summary>
        ''' Maps to Tahoma_base.
        ''' </summary>
        tahoma

        ''' <summary>
        ''' Maps to TimesNewRoman_base.
        ''' </summary>
        timesnewroman

        ''' <summary>
        ''' Maps to ComicSans_base.
        ''' </summary>
        comicsans


    End Enum


    ''' <summary>
    ''' Each member name doubles as the .wav file name that S_play_sound_script opens. A member with
    ''' no matching file fails without any error reaching the caller.
    ''' </summary>
    Public Enum E_sounds_script As Integer


        ''' <summary>
        ''' First of 49 members, and F_create_scripts_sound adds every one of them to the catalogue.
        ''' The exact spelling, case included, is both the catalogue code and the .wav file name.
        ''' </summary>
        Aplause1

        Aplause2

        Aplause3

        Caos

        Caos2

        Chillout

        Droide

        Drumbass

        Fantasy1

        Fantasy2

        Fantasy3

        Guitar1

        Guitar2

        Guitar3

        Guitar4

        Guitar5
        Heaven
        House1

        House2

        House3

        House4

        House5

        House6

        Mistery1

        Mistery2

        Mistery3
        Mistery4

        Mistery5
        Mistery6

        Nature1

        Nature2

        Nature3


        People1

        People2

        People3
        ''' <summary>
        ''' Percusion1 to Percusion8 need eight files, Percusion1.wav to Percusion8.wav, under
        ''' audio_script. Each member stands for exactly one file.
        ''' </summary>
        Percusion1

        Percusion2

        Percusion3
        Percusion4

        Percusion5
        Percusion6

        Percusion7
        Percusion8

        Stelar1
        Stelar2
        Stelar3
        Stelar4
        Stelar5
        Stelar6

    End Enum

    ''' <summary>
    ''' square_330_330 is member 0, the value F_result_size_screen returns for unknown codes.
    ''' Placing another member first would change that fallback. The numbers in the names are text
    ''' only and nothing in this file parses them.
    ''' </summary>
    Public Enum E_size_screen As Integer


        square_330_330

        square_440_440

        panoramic_415_260

        panoramic_515_360

        marques_290_600

        document_700_600

        ''' <summary>
        ''' all_screen is the only size with no digits in its name. F_result_size_screen tests it
        ''' first, but the order changes no result because each test is whole-string equality.
        ''' </summary>
        all_screen

    End Enum

    ''' <summary>
    ''' Each member needs a matching branch in F_result_seconds_for_autodestruction_msg. Without it
    ''' the member yields 0 seconds, the same as in_close_form.
    ''' </summary>
    Public Enum E_auto_destruction_msg As Integer


        ''' <summary>
        ''' Each number in these names is repeated as a literal in
        ''' F_result_seconds_for_autodestruction_msg. Changing one without the other makes the name
        ''' and the seconds disagree.
        ''' </summary>
        in_10_seconds
        in_15_seconds
        in_20_seconds
        in_30_seconds

        in_45_seconds
        in_60_seconds

        in_120_seconds
        in_300_seconds

        ''' <summary>
        ''' The only member here with no number in its name. Its code is matched explicitly and
        ''' yields 0.
        ''' </summary>
        in_close_form

    End Enum


    ''' <summary>
    ''' Holds one member, so F_create_scripts_protected_document adds exactly one catalogue entry.
    ''' </summary>
    Public Enum E_protected_document As Integer


        ''' <summary>
        ''' None of the F_result_* functions branch on this code. It reaches the catalogue only
        ''' through F_create_scripts_protected_document.
        ''' </summary>
        protected_on

    End Enum

    ''' <summary>
    ''' Same timed set as E_auto_destruction_msg but with no close-form member. An unlisted member
    ''' yields 0 from F_result_seconds_for_closed_Glass_Wall.
    ''' </summary>
    Public Enum E_protected_glass_wall As Integer

        ''' <summary>
        ''' Each suffix is repeated as the seconds literal in
        ''' F_result_seconds_for_closed_Glass_Wall. For example, glass_wall_120 yields 120.
        ''' </summary>
        glass_wall_10

        glass_wall_15

        glass_wall_20

        glass_wall_30

        glass_wall_45


        glass_wall_60

        glass_wall_120


        ''' <summary>
        ''' The largest timed member, which F_result_seconds_for_closed_Glass_Wall maps to 300
        ''' seconds.
        ''' </summary>
        glass_wall_300


    End Enum


End Class

''' <summary>
''' One catalogue entry. Code is both the Hashtable key and the string every F_result_* function
''' compares against. Carpeta is set only for emoticons and stays Nothing for every other type.
''' </summary>
Public Class Estructura_logica_script

    ''' <summary>
    ''' The key under which REDIREC_CREATE_BIBLIO_SCRIPTS stores the entry. For built-in types it is
    ''' the enum member name, and for emoticons it is the file name with extension.
    ''' </summary>
    Public Code As String

    ''' <summary>
    ''' The emoticon subfolder name under gifs. F_create_path_URL_gif passes it to Path.Combine,
    ''' which throws on Nothing.
    ''' </summary>
    Public Carpeta As String
    ''' <summary>
    ''' Records which builder produced the entry. The F_result_* functions never read it and test
    ''' Code only. An entry of another type passed to them just reaches their fallback branch.
    ''' </summary>
    Public Type As Enumeracion_acciones_tipos_script


End Class



#End Region


#Region "functions"
    ''' <summary>
    ''' Every F_create_string_* function has the same shape: start, a space, the member name, a
    ''' space, endd. The text between the markers is the same string the catalogue uses as its key.
    ''' </summary>
    Public Function F_create_string_fx_script(ByVal Enume As Biblioteca_tipos_script.E_fx_scripts) As String

        ' ToString on a value outside the declared members gives its number. So CType(99,
        ' E_fx_scripts) produces " <st>   99  <nd> ", a code no builder creates.
        Return start & " " & Enume.ToString & " " & endd

    End Function
    Public Function F_create_string_glass_wall(ByVal Enume As Biblioteca_tipos_script.E_protected_glass_wall) As String

        ' glass_wall_45 produces the code glass_wall_45. F_result_seconds_for_closed_Glass_Wall
        ' turns that into 45 once the matching catalogue entry is passed to it.
        Return start & " " & Enume.ToString & " " & endd

    End Function
    Public Function F_create_string_protected_document(ByVal Enume As Biblioteca_tipos_script.E_protected_document) As String

        ' Only protected_on is declared, so every declared input gives the same marker string.
        Return start & " " & Enume.ToString & " " & endd

    End Function
    Public Function F_create_string_autodestruction_msg(ByVal Enume As Biblioteca_tipos_script.E_auto_destruction_msg) As String

        ' in_close_form is wrapped just like the timed members. Only the seconds lookup sets it
        ' apart.
        Return start & " " & Enume.ToString & " " & endd

    End Function
    Public Function F_create_string_type_font(ByVal Enume As Biblioteca_tipos_script.E_type_font) As String

        ' The marker holds the enum name, such as timesnewroman, not the font-family text that
        ' F_result_name_type_font returns for it.
        Return start & " " & Enume.ToString & " " & endd

    End Function
    Public Function F_create_string_size_font(ByVal Enume As Biblioteca_tipos_script.E_size_font) As String

        ' fontsize12 produces "fontsize12" between the markers. The number reaches HTML only when
        ' F_result_size_font maps that code to FS_12.
        Return start & " " & Enume.ToString & " " & endd

    End Function
    Public Function F_create_string_script_fore_color_change(ByVal Enume As Biblioteca_tipos_script.E_change_fore_color) As String

        ' forecolorgray produces forecolorgray here, even though F_Result_change_fore_color later
        ' reads the property spelled forecolorgrey.
        Return start & " " & Enume.ToString & " " & endd

    End Function
    Public Function F_create_string_script_back_color_change(ByVal Enume As Biblioteca_tipos_script.E_change_back_color) As String

        ' backcolorblueblack produces that name here, and it later resolves to the Blue property.
        Return start & " " & Enume.ToString & " " & endd

    End Function

    ''' <summary>
    ''' ID must be a key of FrmShow.E_Emotis, which only F_create_scripts_emoticon fills, so
    ''' REDIREC_CREATE_BIBLIO_SCRIPTS has to run first. Keys and values are the same file name, so a
    ''' found ID comes back unchanged between the markers.
    ''' </summary>
    Public Function F_create_string_script_emoti(ByVal ID As String) As String

        ' An ID that is not a key makes the Hashtable indexer return Nothing, which & joins as no
        ' text, so the markers come back around two spaces with no code. A Nothing ID makes the
        ' indexer throw ArgumentNullException.
        Dim F_emotibox As String = CStr(FrmShow.E_Emotis(ID))

        Return start & " " & F_emotibox & " " & endd

    End Function

    Public Function F_create_string_script_size_screen(ByVal Enume As Biblioteca_tipos_script.E_size_screen) As String

        ' The marker carries the member name, such as panoramic_415_260, not any pixel values.
        Return start & " " & Enume.ToString & " " & endd

    End Function
    Public Function F_create_string_sound_script(ByVal Enume As Biblioteca_tipos_script.E_sounds_script) As String

        ' The member name appears exactly as declared, so Guitar3 stays Guitar3.
        ' S_play_sound_script uses that same text to pick Guitar3.wav.
        Return start & " " & Enume.ToString & " " & endd

    End Function
    ''' <summary>
    ''' Merges every category into one table keyed by Code. Hashtable.Add throws ArgumentException
    ''' on a repeated key and nothing in this function catches it. A code must therefore be unique
    ''' across all categories, not just within its own. For example, an emoticon file named exactly
    ''' fx_rain, with no extension, would abort the whole build. As a side effect, the emoticon step
    ''' also fills FrmShow.E_Emotis.
    ''' </summary>
    Public Function REDIREC_CREATE_BIBLIO_SCRIPTS() As Hashtable

        Dim Novo_script As Estructura_logica_script

        ' Each call builds a new table, and each builder makes new entry objects, so no entry is
        ' shared with an earlier catalogue. The emoticon step also rescans the disk on every call.
        Dim Salida As New Hashtable

        Dim Entrada As Hashtable

        ' Entrada is reused for every category. Each builder returns a fresh Hashtable, so
        ' reassigning Entrada drops the previous category table once its entries are copied.
        Entrada = F_create_scripts_FX()

        For Each F_fx As DictionaryEntry In Entrada

            ' Every builder keys its table by the entry's own Code, so Entrada.Item(key) returns
            ' the same object as F_fx.Value. Re-adding it by Code keeps that key unchanged.
            Novo_script = Entrada.Item(F_fx.Key)

            ' Hashtable enumeration order is unspecified, so the Adds within a category do not
            ' follow declaration order. This is harmless because every key within a category is
            ' distinct.
            Salida.Add(Novo_script.Code, Novo_script)

        Next

        ' Categories merge in a fixed order: fx, glass wall, auto-destruction, fore colour, back
        ' colour, emoticon, size screen, sound, font size, font type, protected document. A
        ' duplicate code throws at the Add of whichever category comes later.
        Entrada = F_create_scripts_glass_wall()

        For Each F_glass_wall As DictionaryEntry In Entrada

            Novo_script = Entrada.Item(F_glass_wall.Key)

            Salida.Add(Novo_script.Code, Novo_script)

        Next

        Entrada = F_create_scripts_autodestruction_msg()

        For Each F_auto_destruction_msg As DictionaryEntry In Entrada

            Novo_script = Entrada.Item(F_auto_destruction_msg.Key)

            Salida.Add(Novo_script.Code, Novo_script)

        Next


        Entrada = F_create_scripts_change_fore_color()

        For Each F_change_fore_color As DictionaryEntry In Entrada

            Novo_script = Entrada.Item(F_change_fore_color.Key)

            Salida.Add(Novo_script.Code, Novo_script)

        Next


        Entrada = F_create_scripts_change_back_color()

        For Each F_change_back_color As DictionaryEntry In Entrada

            Novo_script = Entrada.Item(F_change_back_color.Key)

            Salida.Add(Novo_script.Code, Novo_script)

        Next

        ' If F_create_scripts_emoticon failed inside, it returns an empty or partial table here
        ' without raising, and the merge continues with the remaining categories.
        Entrada = F_create_scripts_emoticon()

        For Each F_emoticons As DictionaryEntry In Entrada

            Novo_script = Entrada.Item(F_emoticons.Key)

            ' Errors inside the emoticon scan were already swallowed there. Only a clash between
            ' an emoticon file name and a code from a category added above throws at this Add.
            Salida.Add(Novo_script.Code, Novo_script)

        Next

        ' From here on, an emoticon file named exactly like a screen-size, sound, font or
        ' protected-document code makes the later category's Add throw, not the emoticon Add.
        Entrada = F_create_scripts_size_screen()

        For Each F_size_screen As DictionaryEntry In Entrada

            Novo_script = Entrada.Item(F_size_screen.Key)

            Salida.Add(Novo_script.Code, Novo_script)

        Next

        ' For example, an emoticon file named Heaven with no extension would throw at this loop's
        ' Add, after every earlier category had already been merged.
        Entrada = F_create_scripts_sound()

        For Each F_sound As DictionaryEntry In Entrada

            Novo_script = Entrada.Item(F_sound.Key)

            Salida.Add(Novo_script.Code, Novo_script)

        Next

        Entrada = F_create_scripts_size_font()

        For Each F_sound_font As DictionaryEntry In Entrada

            Novo_script = Entrada.Item(F_sound_font.Key)

            Salida.Add(Novo_script.Code, Novo_script)

        Next

        Entrada = F_create_scripts_type_font()

        For Each F_type_font As DictionaryEntry In Entrada

            Novo_script = Entrada.Item(F_type_font.Key)

            Salida.Add(Novo_script.Code, Novo_script)

        Next

        ' This is the last category merged. Salida then holds 6+8+9+9+5+7+49+8+4+1 = 106 built-in
        ' entries plus one per distinct emoticon file name found.
        Entrada = F_create_scripts_protected_document()

        For Each F_protected As DictionaryEntry In Entrada

            Novo_script = Entrada.Item(F_protected.Key)

            Salida.Add(Novo_script.Code, Novo_script)

        Next

        ' Nothing in this class keeps a reference to the returned table. The only lasting side
        ' effect is FrmShow.E_Emotis, which the emoticon step replaces.
        Return Salida

    End Function

    '_________________________________________________create_scripts________________________

    Private Function F_create_scripts_FX() As Hashtable

        ' Each builder lists its members by hand instead of looping over the enum. A new enum
        ' member stays out of the catalogue until an entry is added here.
        Dim CODE As String

        ' Declared once and reassigned in each block. Each reassignment points it at a freshly
        ' created entry.
        Dim Novo_script As Estructura_logica_script

        Dim Salida As New Hashtable

        ' Each entry needs a new object because Salida stores references. Reusing one instance
        ' would leave every key pointing at the last Code and Type written.
        Novo_script = New Estructura_logica_script()
        ' fx_colors2 is added first, but Hashtable keeps no insertion order, so the listing order
        ' has no effect.
        CODE = Biblioteca_tipos_script.E_fx_scripts.fx_colors2.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.fx_script
        Novo_script.Code = CODE
        ' Add throws ArgumentException on a repeated key. A copied block whose member was not
        ' changed therefore aborts this builder and the whole catalogue build.
        Salida.Add(Novo_script.Code, Novo_script)

        Novo_script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_fx_scripts.fx_colors.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.fx_script
        Novo_script.Code = CODE
        Salida.Add(Novo_script.Code, Novo_script)


        Novo_script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_fx_scripts.fx_cuore.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.fx_script
        Novo_script.Code = CODE
        Salida.Add(Novo_script.Code, Novo_script)

        Novo_script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_fx_scripts.fx_fall.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.fx_script
        Novo_script.Code = CODE
        Salida.Add(Novo_script.Code, Novo_script)


        Novo_script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_fx_scripts.fx_rain.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.fx_script
        Novo_script.Code = CODE
        Salida.Add(Novo_script.Code, Novo_script)


        Novo_script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_fx_scripts.fx_stars.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.fx_script
        Novo_script.Code = CODE
        Salida.Add(Novo_script.Code, Novo_script)


        ' Six entries, one for each E_fx_scripts member.
        Return Salida

    End Function


    Private Function F_create_scripts_glass_wall() As Hashtable

        Dim CODE As String

        Dim Novo_script As Estructura_logica_script

        Dim Salida As New Hashtable

        Novo_script = New Estructura_logica_script()
        ' The blocks follow string order (10, 120, 15, and so on) rather than numeric order, and
        ' nothing depends on that order.
        CODE = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_10.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.glass_wall
        Novo_script.Code = CODE
        Salida.Add(Novo_script.Code, Novo_script)

        Novo_script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_120.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.glass_wall
        Novo_script.Code = CODE
        Salida.Add(Novo_script.Code, Novo_script)


        Novo_script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_15.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.glass_wall
        Novo_script.Code = CODE
        Salida.Add(Novo_script.Code, Novo_script)


        Novo_script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_20.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.glass_wall
        Novo_script.Code = CODE
        Salida.Add(Novo_script.Code, Novo_script)


        Novo_script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_30.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.glass_wall
        Novo_script.Code = CODE
        Salida.Add(Novo_script.Code, Novo_script)

        Novo_script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_300.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.glass_wall
        Novo_script.Code = CODE
        Salida.Add(Novo_script.Code, Novo_script)

        Novo_script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_45.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.glass_wall
        Novo_script.Code = CODE
        Salida.Add(Novo_script.Code, Novo_script)


        Novo_script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_60.ToString


        Novo_script.Type = Enumeracion_acciones_tipos_script.glass_wall
        Novo_script.Code = CODE
        Salida.Add(Novo_script.Code, Novo_script)


        ' Eight entries, one for each E_protected_glass_wall member.
        Return Salida

    End Function


    Private Function F_create_scripts_protected_document() As Hashtable

        Dim CODE As String

        Dim Novo_Script As Estructura_logica_script

        Dim Salida As New Hashtable

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_protected_document.protected_on.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.protected_document
        Novo_Script.Code = CODE

        ' The only entry of its category. The protected_on code reaches the merged catalogue like
        ' any other code.
        Salida.Add(Novo_Script.Code, Novo_Script)

        Return Salida

    End Function

    Private Function F_create_scripts_autodestruction_msg() As Hashtable

        Dim CODE As String

        Dim Novo_Script As Estructura_logica_script

        Dim Salida As New Hashtable

        Novo_Script = New Estructura_logica_script()
        ' Nine blocks, one for each member of E_auto_destruction_msg, ending with in_close_form.
        CODE = Biblioteca_tipos_script.E_auto_destruction_msg.in_10_seconds.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.auto_destruction_msg
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_auto_destruction_msg.in_15_seconds.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.auto_destruction_msg
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_auto_destruction_msg.in_20_seconds.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.auto_destruction_msg
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_auto_destruction_msg.in_30_seconds.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.auto_destruction_msg
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_auto_destruction_msg.in_45_seconds.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.auto_destruction_msg
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_auto_destruction_msg.in_60_seconds.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.auto_destruction_msg
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_auto_destruction_msg.in_120_seconds.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.auto_destruction_msg
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_auto_destruction_msg.in_300_seconds.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.auto_destruction_msg
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        ' in_close_form is stored like the timed entries. Only
        ' F_result_seconds_for_autodestruction_msg gives it its meaning, 0 seconds.
        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_auto_destruction_msg.in_close_form.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.auto_destruction_msg
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Return Salida

    End Function


    Private Function F_create_scripts_type_font() As Hashtable

        Dim CODE As String

        Dim Novo_Script As Estructura_logica_script

        Dim Salida As New Hashtable

        Novo_Script = New Estructura_logica_script()
        ' Four entries with the codes arial, comicsans, tahoma and timesnewroman, in that listing
        ' order.
        CODE = Biblioteca_tipos_script.E_type_font.arial.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.type_font
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_type_font.comicsans.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.type_font
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_type_font.tahoma.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.type_font
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_type_font.timesnewroman.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.type_font
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Return Salida

    End Function

    Private Function F_create_scripts_size_font() As Hashtable

        Dim CODE As String

        Dim Novo_Script As Estructura_logica_script

        Dim Salida As New Hashtable


        Novo_Script = New Estructura_logica_script()
        ' Each entry keeps the member name as its Code. The enum's numeric values, 9 to 36, are
        ' not stored in the entry.
        CODE = Biblioteca_tipos_script.E_size_font.fontsize9.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_font
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_size_font.fontsize10.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_font
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_size_font.fontsize12.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_font
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_size_font.fontsize14.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_font
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_size_font.fontsize16.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_font
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_size_font.fontsize18.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_font
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_size_font.fontsize24.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_font
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_size_font.fontsize36.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_font
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Return Salida

    End Function


    Private Function F_create_scripts_sound() As Hashtable

        Dim CODE As String

        Dim Novo_Script As Estructura_logica_script

        Dim Salida As New Hashtable

        Novo_Script = New Estructura_logica_script()
        ' All 49 members of E_sounds_script are added one by one in declaration order. A new
        ' member needs a block here to appear in the catalogue, though S_play_sound_script can
        ' play it without one.
        CODE = Biblioteca_tipos_script.E_sounds_script.Aplause1.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Aplause2.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Aplause3.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Caos.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Caos2.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Chillout.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Droide.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Drumbass.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Fantasy1.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Fantasy2.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Fantasy3.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Guitar1.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Guitar2.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Guitar3.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Guitar4.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Guitar5.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Heaven.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.House1.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.House2.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.House3.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.House4.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.House5.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.House6.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Mistery1.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Mistery2.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()

        CODE = Biblioteca_tipos_script.E_sounds_script.Mistery3.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Mistery4.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Mistery5.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Mistery6.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Nature1.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Nature2.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Nature3.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.People1.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.People2.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.People3.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Percusion1.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Percusion2.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Percusion3.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Percusion4.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Percusion5.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Percusion6.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Percusion7.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Percusion8.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Stelar1.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script

        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Stelar2.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script

        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Stelar3.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script

        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Stelar4.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script

        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)
        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Stelar5.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script

        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)
        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_sounds_script.Stelar6.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.sound_script

        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Return Salida

    End Function


    Private Function F_create_scripts_emoticon() As Hashtable

        Dim Salida As New Hashtable

        ' DirectoryPath is the folder holding the running application's executable, so gifs is
        ' looked up next to the program, not in the current working directory.
        Dim Directorio_gifs As String = My.Application.Info.DirectoryPath

        ' This local table is assigned to FrmShow.E_Emotis only after the loops, so
        ' FrmShow.E_Emotis never holds a half-built set.
        Dim E_Emotis As New Hashtable

        ' This is the same gifs root that F_create_path_URL_gif rebuilds. If the folder name
        ' changes, both places must change together.
        Directorio_gifs = IO.Path.Combine(Directorio_gifs, "gifs")

        Dim Nombre_carpeta As String

        Dim NOVO_SCRIPT_E As Estructura_logica_script


        Dim Directorio As String
        Dim Archivo_gif As String
        Dim Nombre_archivo As String

        ' If the gifs folder is missing, GetDirectories throws. The empty Catch then returns an
        ' empty table, so the catalogue simply has no emoticons.
        Try


            ' Only files exactly one level below gifs become emoticons. Loose files in gifs itself
            ' are skipped. GetFiles without a search option does not descend into deeper
            ' subfolders.
            For Each Directorio In My.Computer.FileSystem.GetDirectories(Directorio_gifs)

                ' GetName returns the last path segment, so Nombre_carpeta is the bare subfolder
                ' name stored in Carpeta, not its full path.
                Nombre_carpeta = My.Computer.FileSystem.GetName(Directorio)

                ' GetFiles without a wildcard returns every file, whatever its extension, so any
                ' file placed in a subfolder becomes an emoticon code.
                For Each Archivo_gif In My.Computer.FileSystem.GetFiles(Directorio)


                    ' Each file gets a new entry. Salida keeps the reference, so reusing one
                    ' object would make every key share the last file's Carpeta and Code.
                    NOVO_SCRIPT_E = New Estructura_logica_script()


                    NOVO_SCRIPT_E.Carpeta = Nombre_carpeta

                    ' Nombre_archivo includes the extension. For example, a file smile.gif in
                    ' subfolder faces gives Code smile.gif and Carpeta faces.
                    Nombre_archivo = My.Computer.FileSystem.GetName(Archivo_gif)

                    NOVO_SCRIPT_E.Type = Enumeracion_acciones_tipos_script.emoticon

                    ' The code is the full file name, extension included, and Carpeta holds the
                    ' subfolder name. F_create_path_URL_gif needs both to rebuild the image path.
                    NOVO_SCRIPT_E.Code = Nombre_archivo

                    ' E_Emotis maps each file name to itself. If two subfolders hold the same file
                    ' name, the one read last stands for both.
                    E_Emotis(Nombre_archivo) = Nombre_archivo

                    ' The indexer setter overwrites instead of throwing. A file name found in two
                    ' subfolders keeps only the entry read last, and F_insert_script_emoti_image
                    ' then builds its path from that entry's folder.
                    Salida(NOVO_SCRIPT_E.Code) = NOVO_SCRIPT_E


                Next

            Next

            ' This runs only after every folder was read without error.
            ' F_create_string_script_emoti therefore sees either the full set from this scan or
            ' whatever FrmShow.E_Emotis held before.
            FrmShow.E_Emotis = E_Emotis
        Catch


        End Try

        ' If an exception stops the scan midway, Salida still holds the entries read before it,
        ' but FrmShow.E_Emotis is not replaced. The catalogue can then hold emoticons that
        ' F_create_string_script_emoti cannot find.
        Return Salida

    End Function
    Private Function F_create_scripts_change_fore_color() As Hashtable

        Dim CODE As String

        Dim Novo_Script As Estructura_logica_script

        Dim Salida As New Hashtable

        Novo_Script = New Estructura_logica_script()
        ' Nine entries for the nine members, in an order unrelated to the enum's order.
        CODE = Biblioteca_tipos_script.E_change_fore_color.forecolorgold.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.fore_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_change_fore_color.forecolorgray.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.fore_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_change_fore_color.forecolororange.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.fore_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)
        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_change_fore_color.forecolorred.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.fore_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_change_fore_color.forecolorblack.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.fore_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_change_fore_color.forecolorblue.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.fore_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_change_fore_color.forecolorgreen.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.fore_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_change_fore_color.forecoloryellow.ToString
        Novo_Script.Type = Enumeracion_acciones_tipos_script.fore_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_change_fore_color.forecolorpink.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.fore_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Return Salida

    End Function
    Private Function F_create_scripts_change_back_color() As Hashtable

        Dim CODE As String

        Dim Novo_Script As Estructura_logica_script

        Dim Salida As New Hashtable

        Novo_Script = New Estructura_logica_script()
        ' Five entries, one for each E_change_back_color member.
        CODE = Biblioteca_tipos_script.E_change_back_color.backcolorblack.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.back_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_change_back_color.backcolorblueblack.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.back_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_change_back_color.backcolorddark.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.back_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_change_back_color.backcolorgreen.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.back_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_change_back_color.backcolorwhite.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.back_color_changed
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Return Salida

    End Function


    Private Function F_create_scripts_size_screen() As Hashtable

        Dim CODE As String

        Dim Novo_Script As Estructura_logica_script

        Dim Salida As New Hashtable

        Novo_Script = New Estructura_logica_script()
        ' Seven entries, one for each E_size_screen member. square_330_330 is added like the
        ' others even though it is also the fallback of F_result_size_screen.
        CODE = Biblioteca_tipos_script.E_size_screen.all_screen.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_screen
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_size_screen.document_700_600.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_screen
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_size_screen.marques_290_600.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_screen
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_size_screen.panoramic_415_260.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_screen
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_size_screen.panoramic_515_360.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_screen
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_size_screen.square_330_330.ToString


        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_screen
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)

        Novo_Script = New Estructura_logica_script()
        CODE = Biblioteca_tipos_script.E_size_screen.square_440_440.ToString

        Novo_Script.Type = Enumeracion_acciones_tipos_script.size_screen
        Novo_Script.Code = CODE
        Salida.Add(Novo_Script.Code, Novo_Script)


        Return Salida

    End Function


    ''' <summary>
    ''' Returns a bare file name with no folder. Any code that is not an fx member, including codes
    ''' of other types, gives "error-script".
    ''' </summary>
    Public Function F_result_Fx_JavaScript(ByVal script As Estructura_logica_script) As String

        ' Initialised to "", but every path through the If chain assigns a value, the Else
        ' included.
        Dim Resultado_As_jS As String = ""

        Dim code As String

        ' Only Code is read. Passing Nothing for script raises NullReferenceException here.
        code = script.Code

        If code = Biblioteca_tipos_script.E_fx_scripts.fx_cuore.ToString Then

            Resultado_As_jS = "cuore.js"

        ElseIf code = Biblioteca_tipos_script.E_fx_scripts.fx_fall.ToString Then


            Resultado_As_jS = "fall.js"

        ElseIf code = Biblioteca_tipos_script.E_fx_scripts.fx_rain.ToString Then

            ' fx_rain maps to lluvia.js, whose name does not follow the member name.
            Resultado_As_jS = "lluvia.js"

        ElseIf code = Biblioteca_tipos_script.E_fx_scripts.fx_stars.ToString Then

            Resultado_As_jS = "stars.js"

        ElseIf code = Biblioteca_tipos_script.E_fx_scripts.fx_colors.ToString Then

            Resultado_As_jS = "colors.js"

        ElseIf code = Biblioteca_tipos_script.E_fx_scripts.fx_colors2.ToString Then

            Resultado_As_jS = "sfera.js"

        Else

            ' Callers get this text where a file name is expected, and no exception is raised.
            ' Detecting a failed lookup means comparing against this literal.
            Resultado_As_jS = "error-script"

        End If

        Return Resultado_As_jS

    End Function

    ''' <summary>
    ''' Segundos starts at 0, so any code not listed returns 0, the same value as in_close_form. The
    ''' result alone does not separate the two. Example: in_45_seconds gives 45.
    ''' </summary>
    Public Function F_result_seconds_for_autodestruction_msg(ByVal Script As Estructura_logica_script) As Integer

        Dim Segundos As Integer
        Dim code As String

        ' Only Code is read. Passing Nothing for Script raises NullReferenceException here.
        code = Script.Code

        ' Example: the code "in_120_seconds" fails the first six tests, matches the seventh and
        ' returns 120.
        If code = Biblioteca_tipos_script.E_auto_destruction_msg.in_10_seconds.ToString Then

            Segundos = 10

        ElseIf code = Biblioteca_tipos_script.E_auto_destruction_msg.in_15_seconds.ToString Then


            Segundos = 15

        ElseIf code = Biblioteca_tipos_script.E_auto_destruction_msg.in_20_seconds.ToString Then

            Segundos = 20

        ElseIf code = Biblioteca_tipos_script.E_auto_destruction_msg.in_30_seconds.ToString Then

            Segundos = 30

        ElseIf code = Biblioteca_tipos_script.E_auto_destruction_msg.in_45_seconds.ToString Then

            Segundos = 45

        ElseIf code = Biblioteca_tipos_script.E_auto_destruction_msg.in_60_seconds.ToString Then

            Segundos = 60
        ElseIf code = Biblioteca_tipos_script.E_auto_destruction_msg.in_120_seconds.ToString Then

            Segundos = 120

        ElseIf code = Biblioteca_tipos_script.E_auto_destruction_msg.in_300_seconds.ToString Then

            Segundos = 300

        ElseIf code = Biblioteca_tipos_script.E_auto_destruction_msg.in_close_form.ToString Then

            Segundos = 0

        End If

        Return Segundos

    End Function


    ''' <summary>
    ''' Any code not listed returns 0, since Segundos is then never assigned. Branch order does not
    ''' matter because each test is whole-string equality, so glass_wall_10 never matches
    ''' glass_wall_120.
    ''' </summary>
    Public Function F_result_seconds_for_closed_Glass_Wall(ByVal Script As Estructura_logica_script) As Integer

        Dim Segundos As Integer
        Dim code As String

        ' Only Code is read. Passing Nothing for Script raises NullReferenceException here.
        code = Script.Code

        ' Example: glass_wall_300 fails the tests for glass_wall_10, _120, _15, _20 and _30, then
        ' matches the sixth and returns 300.
        If code = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_10.ToString Then

            Segundos = 10

        ElseIf code = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_120.ToString Then


            Segundos = 120

        ElseIf code = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_15.ToString Then

            Segundos = 15

        ElseIf code = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_20.ToString Then

            Segundos = 20

        ElseIf code = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_30.ToString Then

            Segundos = 30

        ElseIf code = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_300.ToString Then

            Segundos = 300

        ElseIf code = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_45.ToString Then

            Segundos = 45
        ElseIf code = Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_60.ToString Then

            Segundos = 60

        End If

        Return Segundos

    End Function


    ''' <summary>
    ''' Any code not listed, including codes of other types, gives Arial_base.
    ''' </summary>
    Public Function F_result_name_type_font(ByVal Script As Estructura_logica_script) As String

        ' Each call creates a new HTML_Font_family, and only one of its members is read.
        Dim Type_font As New HTML_Font_family
        Dim code As String
        Dim res_TypeFont As String

        code = Script.Code

        ' Example: the code "tahoma" fails the arial and comicsans tests, matches the third and
        ' returns Tahoma_base.
        If code = Biblioteca_tipos_script.E_type_font.arial.ToString Then

            res_TypeFont = Type_font.Arial_base

        ElseIf code = Biblioteca_tipos_script.E_type_font.comicsans.ToString Then


            res_TypeFont = Type_font.ComicSans_base

        ElseIf code = Biblioteca_tipos_script.E_type_font.tahoma.ToString Then

            res_TypeFont = Type_font.Tahoma_base

        ElseIf code = Biblioteca_tipos_script.E_type_font.timesnewroman.ToString Then

            res_TypeFont = Type_font.TimesNewRoman_base

        Else

            res_TypeFont = Type_font.Arial_base

        End If

        Return res_TypeFont

    End Function

    ''' <summary>
    ''' Unknown codes fall back to FS_9, the same value fontsize9 returns.
    ''' </summary>
    Public Function F_result_size_font(ByVal Script As Estructura_logica_script) As String

        ' Each call creates a new HTML_font_size, and only one of its FS_ members is read.
        Dim Type_Size_font As New HTML_font_size
        Dim code As String
        Dim res_Size_font As String

        code = Script.Code

        ' Example: fontsize24 fails the tests for 9, 10, 12, 14, 16 and 18, then matches the
        ' seventh and returns FS_24.
        If code = Biblioteca_tipos_script.E_size_font.fontsize9.ToString Then

            res_Size_font = Type_Size_font.FS_9

        ElseIf code = Biblioteca_tipos_script.E_size_font.fontsize10.ToString Then


            res_Size_font = Type_Size_font.FS_10

        ElseIf code = Biblioteca_tipos_script.E_size_font.fontsize12.ToString Then

            res_Size_font = Type_Size_font.FS_12

        ElseIf code = Biblioteca_tipos_script.E_size_font.fontsize14.ToString Then

            res_Size_font = Type_Size_font.FS_14

        ElseIf code = Biblioteca_tipos_script.E_size_font.fontsize16.ToString Then

            res_Size_font = Type_Size_font.FS_16

        ElseIf code = Biblioteca_tipos_script.E_size_font.fontsize18.ToString Then

            res_Size_font = Type_Size_font.FS_18

        ElseIf code = Biblioteca_tipos_script.E_size_font.fontsize24.ToString Then

            res_Size_font = Type_Size_font.FS_24

        ElseIf code = Biblioteca_tipos_script.E_size_font.fontsize36.ToString Then

            res_Size_font = Type_Size_font.FS_36

        Else

            res_Size_font = Type_Size_font.FS_9
        End If

        Return res_Size_font

    End Function


    ''' <summary>
    ''' Unknown codes fall back to forecolorblack, the same value the forecolorblack branch returns.
    ''' </summary>
    Public Function F_Result_change_fore_color(ByVal script As Estructura_logica_script) As String

        Dim Res_color As String

        ' Each call creates a new HTML_fore_color_tex, and exactly one of its properties is read.
        Dim COLECCION As New HTML_fore_color_tex

        Dim code As String = script.Code

        ' The branches run in a different order from the enum, but whole-string equality means the
        ' order never changes which branch matches.
        If code = Biblioteca_tipos_script.E_change_fore_color.forecolororange.ToString Then

            Res_color = COLECCION.forecolororange

        ElseIf code = Biblioteca_tipos_script.E_change_fore_color.forecolorgold.ToString Then

            Res_color = COLECCION.forecolorgold
        ElseIf code = Biblioteca_tipos_script.E_change_fore_color.forecolorgray.ToString Then

            ' The member is spelled gray but the property is spelled forecolorgrey. Both names
            ' must stay as they are for this branch to work.
            Res_color = COLECCION.forecolorgrey
        ElseIf code = Biblioteca_tipos_script.E_change_fore_color.forecolorred.ToString Then

            Res_color = COLECCION.forecolorred

        ElseIf code = Biblioteca_tipos_script.E_change_fore_color.forecolorgreen.ToString Then

            Res_color = COLECCION.forecolorgreen
        ElseIf code = Biblioteca_tipos_script.E_change_fore_color.forecolorblue.ToString Then

            Res_color = COLECCION.forecolorblue

        ElseIf code = Biblioteca_tipos_script.E_change_fore_color.forecoloryellow.ToString Then

            Res_color = COLECCION.forecoloryellow
        ElseIf code = Biblioteca_tipos_script.E_change_fore_color.forecolorblack.ToString Then

            Res_color = COLECCION.forecolorblack
        ElseIf code = Biblioteca_tipos_script.E_change_fore_color.forecolorpink.ToString Then

            Res_color = COLECCION.forecolorpink
        Else

            Res_color = COLECCION.forecolorblack

        End If
        Return Res_color


    End Function

    ''' <summary>
    ''' Unknown codes fall back to White, the same value backcolorwhite returns.
    ''' </summary>
    Public Function F_change_back_color(ByVal script As Estructura_logica_script) As String

        Dim Res_color As String

        ' Each call creates a new HTML_back_ground_page, and exactly one of its properties is
        ' read.
        Dim COLECCION As New HTML_back_ground_page

        Dim code As String = script.Code

        If code = Biblioteca_tipos_script.E_change_back_color.backcolorblack.ToString Then

            Res_color = COLECCION.Black

        ElseIf code = Biblioteca_tipos_script.E_change_back_color.backcolorblueblack.ToString Then

            ' backcolorblueblack resolves to Blue. The property names here do not follow the
            ' member names.
            Res_color = COLECCION.Blue
        ElseIf code = Biblioteca_tipos_script.E_change_back_color.backcolorddark.ToString Then

            ' backcolorddark resolves to DarkSlateGray.
            Res_color = COLECCION.DarkSlateGray
        ElseIf code = Biblioteca_tipos_script.E_change_back_color.backcolorgreen.ToString Then

            ' backcolorgreen resolves to DarkGreen.
            Res_color = COLECCION.DarkGreen

        ElseIf code = Biblioteca_tipos_script.E_change_back_color.backcolorwhite.ToString Then

            Res_color = COLECCION.White
        Else

            Res_color = COLECCION.White

        End If
        Return Res_color


    End Function
    ''' <summary>
    ''' Builds an img tag whose src is the file-system path DirectoryPath\gifs\Directory\Name in
    ''' double quotes; C_D holds one double quote character. Path.Combine throws ArgumentNullException
    ''' when Directory is Nothing. Only emoticon entries, whose Carpeta is set, can be passed through
    ''' here.
    ''' </summary>
    Private Function F_create_path_URL_gif(ByVal Name As String, ByVal Directory As String) As String

        Dim C_D As String = """"
        Dim URL_GIF_ As String = My.Application.Info.DirectoryPath
        URL_GIF_ = IO.Path.Combine(URL_GIF_, "gifs")
        ' Example: Directory faces and Name smile.gif give src
        ' "<DirectoryPath>\gifs\faces\smile.gif".
        URL_GIF_ = IO.Path.Combine(URL_GIF_, Directory)
        ' Path.Combine discards the earlier parts when a later argument is rooted. Names from
        ' GetName are bare file names, so the gifs prefix stays.
        URL_GIF_ = IO.Path.Combine(URL_GIF_, Name)
        ' The src holds a plain file-system path, not a file: URL, and three spaces come before
        ' the closing />.
        Return "<img src=" & C_D & URL_GIF_ & C_D & "   />"

    End Function

    ''' <summary>
    ''' Expects an entry built by F_create_scripts_emoticon, where Code is the file name with
    ''' extension and Carpeta is its gifs subfolder.
    ''' </summary>
    Public Function F_insert_script_emoti_image(ByVal script As Estructura_logica_script) As String

        Return F_create_path_URL_gif(script.Code, script.Carpeta)

    End Function

    ''' <summary>
    ''' Returns the enum member, not pixel sizes. An unrecognised code leaves Salida at its default
    ''' 0, which is square_330_330.
    ''' </summary>
    Public Function F_result_size_screen(ByVal Script As Estructura_logica_script) As Biblioteca_tipos_script.E_size_screen

        Dim Salida As Biblioteca_tipos_script.E_size_screen
        Dim code As String

        ' Only Code is read. Passing Nothing for Script raises NullReferenceException here.
        code = Script.Code

        ' Example: "marques_290_600" fails the first two tests, matches the third and returns
        ' marques_290_600, whose numeric value is 4.
        If code = Biblioteca_tipos_script.E_size_screen.all_screen.ToString Then

            Salida = Biblioteca_tipos_script.E_size_screen.all_screen

        ElseIf code = Biblioteca_tipos_script.E_size_screen.document_700_600.ToString Then


            Salida = Biblioteca_tipos_script.E_size_screen.document_700_600

        ElseIf code = Biblioteca_tipos_script.E_size_screen.marques_290_600.ToString Then

            Salida = Biblioteca_tipos_script.E_size_screen.marques_290_600

        ElseIf code = Biblioteca_tipos_script.E_size_screen.panoramic_415_260.ToString Then

            Salida = Biblioteca_tipos_script.E_size_screen.panoramic_415_260

        ElseIf code = Biblioteca_tipos_script.E_size_screen.panoramic_515_360.ToString Then

            Salida = Biblioteca_tipos_script.E_size_screen.panoramic_515_360

        ElseIf code = Biblioteca_tipos_script.E_size_screen.square_330_330.ToString Then

            Salida = Biblioteca_tipos_script.E_size_screen.square_330_330

        ElseIf code = Biblioteca_tipos_script.E_size_screen.square_440_440.ToString Then

            Salida = Biblioteca_tipos_script.E_size_screen.square_440_440

        End If

        Return Salida

    End Function
    ''' <summary>
    ''' The file looked for is DirectoryPath\audio_script\&lt;member name&gt;.wav; for example,
    ''' Guitar3 needs audio_script\Guitar3.wav. Background mode returns without waiting for playback
    ''' to end.
    ''' </summary>
    Public Sub S_play_sound_script(ByVal EnumAudio As Biblioteca_tipos_script.E_sounds_script)

        Dim dirAudio As String

        ' The path is joined with "\" rather than Path.Combine. A value outside the enum turns
        ' into digits, so CType(99, E_sounds_script) looks for 99.wav.
        dirAudio = My.Application.Info.DirectoryPath & "\audio_script\" & EnumAudio.ToString & ".wav"

        ' Any exception Play throws is swallowed, so a failed sound is silent to the caller.
        Try


            My.Computer.Audio.Play(dirAudio, AudioPlayMode.Background)
        Catch


        End Try


    End Sub

#End Region

End Class

End Namespace
