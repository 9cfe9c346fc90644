''' <summary>
''' Holds the label text for several screens in shared two-dimensional string tables, indexed first
''' by language row and then by text slot. Create fills row 0 of every table with German text and
''' row 1 with English text, using the same slot numbers in both rows. It must run before the
''' lookups, because until then every entry is Nothing. Each lookup function uses main.slanguage as
''' the row and its argument as the slot. It returns the marker " &lt;/error&gt;" instead of
''' throwing when either index falls outside the table. The tables are Shared, so every caller sees
''' the same text and the same current language.
''' </summary>
Public Class language
    ''' <summary>
    ''' New String(99, 2) gives upper bounds, not sizes, so this is 100 language rows by 3 slots (0
    ''' to 2). Create fills only rows 0 and 1, and rows 2 to 99 stay Nothing.
    ''' </summary>
    Public Shared dmain(,) As String = New String(99, 2) {}
    ''' <summary>
    ''' Slots 0 to 6 hold the seven camera labels written in Create.
    ''' </summary>
    Public Shared dCamera(,) As String = New String(99, 6) {}
    ''' <summary>
    ''' Slots 0 to 8 hold the nine lens calculator labels.
    ''' </summary>
    Public Shared ddashLensCalculator(,) As String = New String(99, 8) {}
    ''' <summary>
    ''' Slots 0 to 20 hold the twenty-one colour screen labels.
    ''' </summary>
    Public Shared ddashLighting_Colors(,) As String = New String(99, 20) {}
    ''' <summary>
    ''' Slots 0 to 40 hold the lighting labels. A new label needs a larger second bound here, or its
    ''' assignment in Create throws IndexOutOfRangeException.
    ''' </summary>
    Public Shared ddashLighting(,) As String = New String(99, 40) {}

    ''' <summary>
    ''' Writes every slot of rows 0 and 1 in all five tables, and calling it again only rewrites the
    ''' same values. A further language would need its own row index with the same slot numbers,
    ''' because the lookups use main.slanguage directly as the row.
    ''' </summary>
    Public Shared Sub Create()
        ' The row 0 block uses the same slot numbers as the row 1 block further down. This keeps a
        ' slot meaning the same thing in both languages when main.slanguage changes.
        dmain(0, 0) = "Objektivrechner"
        dmain(0, 1) = "Beleuchtung"
        dmain(0, 2) = "Beleuchtungsfarben"
        dCamera(0, 0) = "D Berechnet"
        dCamera(0, 1) = "FOV Breite X"
        dCamera(0, 2) = "FOV Höhe Y"
        dCamera(0, 3) = "tatsächliche Auflösung"
        dCamera(0, 4) = "Objektiv"
        dCamera(0, 5) = "Zwischenring"
        dCamera(0, 6) = "Objektivschutz verl."
        ddashLensCalculator(0, 0) = "Gewünschte Entfernung D"
        ddashLensCalculator(0, 1) = "FOV Sichtfeld"
        ddashLensCalculator(0, 2) = "Benötigte Auflösung"
        ddashLensCalculator(0, 3) = "Brennweite"
        ddashLensCalculator(0, 4) = "Breite X"
        ddashLensCalculator(0, 5) = "Höhe Y"
        ddashLensCalculator(0, 6) = "kleiner"
        ddashLensCalculator(0, 7) = "empfohlen"
        ddashLensCalculator(0, 8) = "größer"
        ddashLighting_Colors(0, 0) = "Weiß"
        ddashLighting_Colors(0, 1) = "Schwarz"
        ddashLighting_Colors(0, 2) = "Rot"
        ddashLighting_Colors(0, 3) = "Grün"
        ddashLighting_Colors(0, 4) = "Blau"
        ddashLighting_Colors(0, 5) = "Farbe nicht"
        ddashLighting_Colors(0, 6) = "zielführend"
        ddashLighting_Colors(0, 7) = "Alle möglich"
        ddashLighting_Colors(0, 8) = "Mögliche Beleuchtungsfarben"
        ddashLighting_Colors(0, 9) = "Infrarot (IR)"
        ddashLighting_Colors(0, 10) = "Ultraviolett (UV)"
        ' Slots 11 and 12 are the two halves of one sentence shown on two labels. Both language
        ' rows split it the same way.
        ddashLighting_Colors(0, 11) = "Bitte wählen Sie ihre gewünschte Vordergrund- und"
        ddashLighting_Colors(0, 12) = "Hintergrundfarbe aus"
        ddashLighting_Colors(0, 13) = "Keine Beeinflussung durch Tageslicht"
        ddashLighting_Colors(0, 14) = "Bedienpersonal wird nicht gestört"
        ' The doubled quote marks inside the literal become one quote character in the displayed
        ' text.
        ddashLighting_Colors(0, 15) = "Tinte (Inkjet) wird häufig ""unsichtbar"""
        ddashLighting_Colors(0, 16) = "Fluoreszierende Stoffe (Tinte, Farbe, etc.)"
        ddashLighting_Colors(0, 17) = "Vordergrund:"
        ddashLighting_Colors(0, 18) = "Hintergrund:"
        ddashLighting_Colors(0, 19) = "Mögliche Farben:"
        ddashLighting_Colors(0, 20) = "Beleuchtungmatrix"
        ddashLighting(0, 0) = "Helligkeit und Farbe (hell/dunkel) (rot/blau)"
        ddashLighting(0, 1) = "Reflektion (polierte oder matte Oberflächen)"
        ddashLighting(0, 2) = "Form (Gravur oder Relief)"
        ddashLighting(0, 3) = "Vordergrund / Hintergrund"
        ddashLighting(0, 4) = "Bitte wählen Sie ihre Grundeinstellung"
        ddashLighting(0, 5) = "Beispiele:"
        ddashLighting(0, 6) = "Mögliche Einbauarten"
        ddashLighting(0, 7) = "eben"
        ddashLighting(0, 8) = "uneben"
        ddashLighting(0, 9) = "spiegelnd (eben)"
        ddashLighting(0, 10) = "matt (eben)"
        ddashLighting(0, 11) = "Oberfläche"
        ddashLighting(0, 12) = "spiegelnd oder matt"
        ddashLighting(0, 13) = "- Lesen von Textdruck oder Codes"
        ddashLighting(0, 14) = "- Kontrolle des Druckbildes"
        ddashLighting(0, 15) = "Anwesenheitskontrolle"
        ddashLighting(0, 16) = "präzise ""Messung"""
        ddashLighting(0, 17) = "ja"
        ddashLighting(0, 18) = "nein"
        ddashLighting(0, 19) = "Genauigkeit"
        ddashLighting(0, 20) = "Vorder-/Hintergrund schwarz"
        ddashLighting(0, 21) = "- Inspektion von glänzender Folie vor"
        ddashLighting(0, 22) = "   mattem Hintegrund"
        ddashLighting(0, 23) = "- Erkennung von Leiterbahnen"
        ddashLighting(0, 24) = "- Erkennung von schwarzen Flächen auf Metall"
        ddashLighting(0, 25) = "Durchlicht möglich"
        ddashLighting(0, 26) = "Erkennung von Kratzern etc.?"
        ddashLighting(0, 27) = "- Lesen von Gravuren/Nadelbeschriftung"
        ddashLighting(0, 28) = "- Erkennen von Kratzern"
        ddashLighting(0, 29) = "- Größenüberprüfung"
        ddashLighting(0, 30) = "- Erkennen von Verformungen"
        ddashLighting(0, 31) = "- Montagekontrolle"
        ddashLighting(0, 32) = "- Füllstand"
        ddashLighting(0, 33) = "Auflichtbeleuchtung"
        ddashLighting(0, 34) = "Direktes Auflicht"
        ddashLighting(0, 35) = "Dombeleuchtung"
        ddashLighting(0, 36) = "Dunkelfeld"
        ddashLighting(0, 37) = "Durchlicht"
        ddashLighting(0, 38) = "Koaxialbeleuchtung"
        ddashLighting(0, 39) = "Spiegelaufbau"
        ddashLighting(0, 40) = "Bild"

        ' The English row repeats the German slot layout one for one, so each table's row 1 can
        ' replace row 0 without changing any caller.
        dmain(1, 0) = "lens calculator"
        dmain(1, 1) = "illumination"
        dmain(1, 2) = "illumination colors"
        dCamera(1, 0) = "D calculated"
        dCamera(1, 1) = "FOV width X"
        dCamera(1, 2) = "FOV height Y"
        dCamera(1, 3) = "effective resolution"
        dCamera(1, 4) = "lens"
        dCamera(1, 5) = "spacer"
        dCamera(1, 6) = "lens protector ext."
        ddashLensCalculator(1, 0) = "required distance D"
        ddashLensCalculator(1, 1) = "field of view"
        ddashLensCalculator(1, 2) = "required resolution"
        ddashLensCalculator(1, 3) = "focal length"
        ddashLensCalculator(1, 4) = "width X"
        ddashLensCalculator(1, 5) = "hightY"
        ddashLensCalculator(1, 6) = "smaller"
        ddashLensCalculator(1, 7) = "recommended"
        ddashLensCalculator(1, 8) = "higher"
        ddashLighting_Colors(1, 0) = "white"
        ddashLighting_Colors(1, 1) = "black"
        ddashLighting_Colors(1, 2) = "red"
        ddashLighting_Colors(1, 3) = "green"
        ddashLighting_Colors(1, 4) = "blue"
        ddashLighting_Colors(1, 5) = "Color not"
        ddashLighting_Colors(1, 6) = "functional"
        ddashLighting_Colors(1, 7) = "All possible"
        ddashLighting_Colors(1, 8) = "possible lighting colors"
        ddashLighting_Colors(1, 9) = "Infrared (IR)"
        ddashLighting_Colors(1, 10) = "Ultraviolet (UV)"
        ddashLighting_Colors(1, 11) = "Please select your preferred foreground and "
        ddashLighting_Colors(1, 12) = "background color."
        ddashLighting_Colors(1, 13) = "No influence by daylight"
        ddashLighting_Colors(1, 14) = "Operators are not disturbed"
        ddashLighting_Colors(1, 15) = "Inkjet often becomes ""invisible"""
        ddashLighting_Colors(1, 16) = "Fluorescent substances (ink, paint, etc.)"
        ddashLighting_Colors(1, 17) = "Foreground:"
        ddashLighting_Colors(1, 18) = "Background:"
        ddashLighting_Colors(1, 19) = "Possible colours:"
        ddashLighting_Colors(1, 20) = "illumination matrix"
        ddashLighting(1, 0) = "Brightness and color (light/dark) (red/blue)"
        ddashLighting(1, 1) = "Reflection (polished or matt surfaces)"
        ddashLighting(1, 2) = "Shape (engraving or relief)"
        ddashLighting(1, 3) = "Foreground / Background"
        ddashLighting(1, 4) = "Please select your basic settings"
        ddashLighting(1, 5) = "Examples:"
        ddashLighting(1, 6) = "Possible installation methods"
        ddashLighting(1, 7) = "plane"
        ddashLighting(1, 8) = "uneven"
        ddashLighting(1, 9) = "reflecting (even)"
        ddashLighting(1, 10) = "matt (even)"
        ddashLighting(1, 11) = "surface"
        ddashLighting(1, 12) = "reflecting or matt"
        ddashLighting(1, 13) = "- Reading of text print or codes"
        ddashLighting(1, 14) = "- Checking the print image"
        ddashLighting(1, 15) = "presence check"
        ddashLighting(1, 16) = "precise ""measurement"""
        ddashLighting(1, 17) = "yes"
        ddashLighting(1, 18) = "no"
        ddashLighting(1, 19) = "accuracy"
        ddashLighting(1, 20) = "front-/background black"
        ddashLighting(1, 21) = "- Inspection of glossy foil in front of"
        ddashLighting(1, 22) = "   matt background"
        ddashLighting(1, 23) = "- trace detection"
        ddashLighting(1, 24) = "- detection of black surfaces on metal"
        ddashLighting(1, 25) = "Transmitted light possible"
        ddashLighting(1, 26) = "Recognition of scratches etc.?"
        ddashLighting(1, 27) = "- Reading of engraving/needle marking"
        ddashLighting(1, 28) = "- detection of scratches"
        ddashLighting(1, 29) = "- size check"
        ddashLighting(1, 30) = "- Detection of deformations"
        ddashLighting(1, 31) = "- assembly inspection"
        ddashLighting(1, 32) = "- filling level"
        ddashLighting(1, 33) = "incident light illumination"
        ddashLighting(1, 34) = "Direct incident light"
        ddashLighting(1, 35) = "cathedral lighting"
        ddashLighting(1, 36) = "dark field"
        ddashLighting(1, 37) = "transmitted light"
        ddashLighting(1, 38) = "coaxial lighting"
        ddashLighting(1, 39) = "mirror structure"
        ddashLighting(1, 40) = "image"
    End Sub
    ''' <summary>
    ''' Reads dmain at row main.slanguage and column txt. For example, with main.slanguage 1,
    ''' fMain(2) returns "illumination colors". fMain(3) is past the upper bound 2, so the access
    ''' throws and the caller gets " &lt;/error&gt;".
    ''' </summary>
    Public Shared Function fMain(txt As Integer) As String
        Try
            ' Assigning to the function name sets the return value. A row between 2 and 99, or a
            ' call before Create, throws nothing and yields Nothing instead.
            fMain = dmain(main.slanguage, txt)
        Catch ex As Exception
            ' Any failed lookup, such as a negative or too large index in either dimension,
            ' returns this fixed marker, so callers always receive a string rather than an
            ' exception.
            fMain = " </error>"
        End Try
    End Function
    
    ''' <summary>
    ''' Uses the same lookup pattern on ddashLensCalculator, where valid slots run from 0 to 8. For
    ''' example, with row 0, txt 7 gives "empfohlen" and txt 9 gives " &lt;/error&gt;".
    ''' </summary>
    Public Shared Function fdashLensCalculator(txt As Integer) As String
        Try
            fdashLensCalculator = ddashLensCalculator(main.slanguage, txt)
        Catch ex As Exception
            fdashLensCalculator = " </error>"
        End Try
    End Function

    ''' <summary>
    ''' Looks up camera labels in dCamera using slots 0 to 6. With row 1, fCamera(3) gives
    ''' "effective resolution", while fCamera(7) or fCamera(-1) falls into the Catch.
    ''' </summary>
    Public Shared Function fCamera(txt As Integer) As String
        Try
            fCamera = dCamera(main.slanguage, txt)
        Catch ex As Exception
            fCamera = " </error>"
        End Try
    End Function

    ''' <summary>
    ''' Looks up colour screen labels with slots 0 to 20. With row 0, txt 17 gives "Vordergrund:"
    ''' and txt 21 gives the error marker.
    ''' </summary>
    Public Shared Function fdashLighting_Colors(txt As Integer) As String
        Try
            fdashLighting_Colors = ddashLighting_Colors(main.slanguage, txt)
        Catch ex As Exception
            fdashLighting_Colors = " </error>"
        End Try
    End Function

    ''' <summary>
    ''' Looks up lighting labels with slots 0 to 40, the widest table. With main.slanguage 1, txt 37
    ''' returns "transmitted light", and txt 41 returns " &lt;/error&gt;".
    ''' </summary>
    Public Shared Function fdashLighting(txt As Integer) As String
        Try
            fdashLighting = ddashLighting(main.slanguage, txt)
        Catch ex As Exception
            fdashLighting = " </error>"
        End Try
    End Function

End Class
