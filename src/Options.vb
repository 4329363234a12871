''' <summary>
''' Loads a shader-style text file or an INI file into an ordered list of entries, lets callers look
''' entries up by name, and writes the list back in the same syntax. Each reader classifies every
''' line and passes the result to addOption, which appends it to contenu and, except for comments,
''' indexes it by name in hashOptions. The writers walk contenu in order, so the output keeps the
''' original line order. Reading appends to the existing entries, so clear is needed before reading
''' another file, or repeated names make the dictionary Add throw.
''' </summary>
Structure UneOption
    Dim type As OptionType
    Dim nom As String
    ''' <summary>
    ''' Depends on type: a define holds its active flag and the text after its name, int and float
    ''' hold one value string, float2 holds two, raw holds the line, and a section holds its
    ''' key/value dictionary; comments and empty lines leave it Nothing.
    ''' </summary>
    Dim data As ArrayList

End Structure


Enum FichierType
    shader
    ini
    txt

End Enum

''' <summary>
''' Values without an explicit number follow the previous one, so int2 to int4 are 3 to 5, float2 to
''' float4 are 7 to 9, and balise is -1.
''' </summary>
Enum OptionType
    commmentaire = 0
    define = 1

    [int] = 2
    int2
    int3
    int4

    [float] = 6
    float2
    float3
    float4

    valeur = -2
    balise
    raw = -3
    empty = -4
End Enum


Class Options
    Private contenu As ArrayList = New ArrayList
    ''' <summary>
    ''' Raw and empty entries are named "Ligne" plus their line index, so they stay unique within
    ''' one read.
    ''' </summary>
    Private hashOptions As New Dictionary(Of String, UneOption)
    Private typeFichier As FichierType = FichierType.shader

    'Garde d'information sur la fin du fichier pour garder le meme contenu lors d'un réécriture.
    'Le texte non prit en compte sera ajouter a la fin du fichier (selon un nombre de ligne passer a la fonction de lecture par defaut tous le fichier)
    Private reste As String = ""

    ''' <summary>
    ''' Resets every piece of state, so the next read starts from an empty list and an empty name
    ''' index.
    ''' </summary>
    Public Sub clear()
        contenu.Clear()
        hashOptions.Clear()
        typeFichier = FichierType.shader
        reste = ""
    End Sub
    ''' <summary>
    ''' Copie l'option passer en paramètre dans la liste d'option.
    ''' </summary>
    ''' <param name="uneOption">l'option a ajouter </param>
    Public Sub addOption(ByRef uneOption As UneOption)
        Me.contenu.Add(uneOption)
        ' A comment's name is its whole line, so identical comment lines would collide in the
        ' dictionary.
        If uneOption.type <> OptionType.commmentaire Then
            hashOptions.Add(uneOption.nom, uneOption)
        End If
    End Sub

    Public Sub removeOption(ByRef uneOption As UneOption)
        ' Structures compare field by field, so this removes the first entry whose type, name and
        ' data reference all match. Removing a name that is absent from the dictionary does not
        ' throw.
        Me.contenu.Remove(uneOption)
        hashOptions.Remove(uneOption.nom)
    End Sub

    Default Public ReadOnly Property item(ByVal nom As String) As UneOption
        Get
            ' A missing name returns the default structure: type 0 (commmentaire), with nom and
            ' data Nothing.
            Dim resultat As UneOption
            hashOptions.TryGetValue(nom, resultat)
            Return resultat
        End Get
    End Property


    ''' <summary>
    ''' With nbLigne -1, every line is parsed. With nbLigne 3 on a ten-line file, three entries are
    ''' made and the other seven lines go into reste as one string.
    ''' </summary>
    Public Sub lireFichierFx(ByVal cheminFichier As String, Optional nbLigne As Integer = -1)

        Dim lecteur As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(cheminFichier, System.Text.Encoding.GetEncoding("Windows-1252"))

        typeFichier = FichierType.shader

        Dim ligne As String

        Dim i As Integer = 0
        Do While lecteur.EndOfStream = False And (nbLigne = -1 Or i < nbLigne)

            ligne = lecteur.ReadLine()

            Dim option_ As UneOption

            If ligne.Length > 0 Then

                'Verification des types.
                If Text.RegularExpressions.Regex.IsMatch(ligne, "^//#define[ \t]") Or Text.RegularExpressions.Regex.IsMatch(ligne, "^#define[ \t]") Then
                    option_ = New UneOption
                    option_.type = OptionType.define

                    ' "#define SSAO" gives "SSAO", and "#define SAMPLES 8" gives "SAMPLES".
                    option_.nom = Text.RegularExpressions.Regex.Split(ligne, "[ \t]").ElementAt(1)

                    Dim defineStatuts As Boolean
                    option_.data = New ArrayList
                    If ligne.StartsWith("//#define") Then
                        defineStatuts = False
                    Else
                        defineStatuts = True
                    End If
                    ' data(0) holds True when active, False when written as "//#define". data(1)
                    ' keeps what follows the name, such as " 8", for the writer.
                    option_.data.Add(defineStatuts)
                    option_.data.Add(Text.RegularExpressions.Regex.Match(ligne, "define[ \t]\S*(.*)").Groups(1).Value)
                    Me.addOption(option_)

                ElseIf Text.RegularExpressions.Regex.IsMatch(ligne, "^int[ \t]") Then
                    option_ = New UneOption
                    option_.type = OptionType.int

                    ' Expects single separators: "int n = 4;" splits into "int", "n", "=", "4;",
                    ' so element 3 is "4;", which becomes "4 " and loses its space when written.
                    option_.nom = Text.RegularExpressions.Regex.Split(ligne, "[ \t]").ElementAt(1)

                    Dim valeurInt As String = Text.RegularExpressions.Regex.Split(ligne, "[ \t]").ElementAt(3).Replace(";", " ")

                    option_.data = New ArrayList
                    option_.data.Add(valeurInt)
                    Me.addOption(option_)


                ElseIf Text.RegularExpressions.Regex.IsMatch(ligne, "^float2[ \t]") Then
                    option_ = New UneOption
                    option_.type = OptionType.float2

                    option_.nom = Text.RegularExpressions.Regex.Split(ligne, "[ \t]").ElementAt(1)

                    ' For "float2 uv = float2(0.5, 1.25);" the digit in "float2" follows a letter
                    ' and is skipped. The matches are "(0.5" and " 1.25", which give "0.5" and "
                    ' 1.25" after the replacements.
                    Dim valeursFloat2 As Text.RegularExpressions.MatchCollection = Text.RegularExpressions.Regex.Matches(ligne, "[^a-zA-Z]([0-9]+[\.]?[0-9]*)")

                    option_.data = New ArrayList
                    option_.data.Add(valeursFloat2(0).Value.Replace("(", "").Replace(",", ""))
                    option_.data.Add(valeursFloat2(1).Value.Replace("(", "").Replace(",", ""))
                    Me.addOption(option_)
                ElseIf Text.RegularExpressions.Regex.IsMatch(ligne, "^float[ \t]\w+[ \t]*=") Then
                    option_ = New UneOption
                    option_.type = OptionType.float

                    option_.nom = Text.RegularExpressions.Regex.Split(ligne, "[ \t]").ElementAt(1)

                    ' "float f = 0.75;" gives "0.75", and "float f2 = -1;" gives "-1".
                    Dim ValeurFloat As String = Text.RegularExpressions.Regex.Match(ligne, "=[ \t]*(-?\d+[\.]?\d*)").Groups(1).Value

                    option_.data = New ArrayList
                    option_.data.Add(ValeurFloat)
                    Me.addOption(option_)

                ElseIf ligne.StartsWith("//") Then
                    option_ = New UneOption
                    option_.type = OptionType.commmentaire
                    ' The whole line is kept as the name and written back unchanged.
                    option_.nom = ligne
                    Me.addOption(option_)

                Else
                    option_ = New UneOption
                    option_.type = OptionType.raw
                    option_.nom = "Ligne" + i.ToString()
                    option_.data = New ArrayList
                    option_.data.Add(ligne)
                    Me.addOption(option_)

                End If

            Else
                option_ = New UneOption
                option_.type = OptionType.empty
                option_.nom = "Ligne" + i.ToString()
                Me.addOption(option_)
            End If


            i += 1
        Loop

        ' Only true when the loop stopped because of nbLigne; the remainder is stored verbatim and
        ' is not parsed.
        If lecteur.EndOfStream = False Then
            reste = lecteur.ReadToEnd()
        End If

        lecteur.Close()
    End Sub


    Public Sub ecrireFichierFx(ByVal cheminFichier As String, Optional nbLigne As Integer = -1)
        ' False overwrites the file instead of appending. Entry types with no branch below write
        ' nothing.
        Dim ecrivain As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(cheminFichier, False, System.Text.Encoding.GetEncoding("Windows-1252"))
        typeFichier = FichierType.shader

        For Each option_ As UneOption In Me.contenu

            If option_.type = OptionType.define Then
                ' data(0) holds a Boolean and is turned into the text "True" or "False" before
                ' parsing.
                If Boolean.Parse(option_.data(0)) = False Then
                    ecrivain.Write("//")
                End If
                ' The stored tail such as " 8" is appended directly, so the value comes back
                ' exactly as read after one space and the name.
                ecrivain.WriteLine("#define " + option_.nom + option_.data(1))

            ElseIf option_.type = OptionType.int Then
                ecrivain.WriteLine("int " + option_.nom + " = " + option_.data(0).Replace(" ", "") + ";")

            ElseIf option_.type = OptionType.float Then
                ' Spaces are dropped and a decimal comma becomes a point, so "0,75" is written as
                ' "0.75".
                ecrivain.WriteLine("float " + option_.nom + " = " + option_.data(0).Replace(" ", "").Replace(",", ".") + ";")

            ElseIf option_.type = OptionType.float2 Then
                ecrivain.WriteLine("float2 " + option_.nom + " = float2(" + option_.data(0).Replace(" ", "").Replace(",", ".") + ", " + option_.data(1).Replace(" ", "").Replace(",", ".") + ");")

            ElseIf option_.type = OptionType.commmentaire Then
                ecrivain.WriteLine(option_.nom)
            ElseIf option_.type = OptionType.raw Then
                ecrivain.WriteLine(option_.data(0))
            ElseIf option_.type = OptionType.empty Then
                ecrivain.WriteLine()
            End If

        Next

        ' Write rather than WriteLine, because the text from ReadToEnd already carries its own
        ' line breaks.
        If reste.Length > 0 Then
            ecrivain.Write(reste)
        End If

        ecrivain.Close()

    End Sub


    ''' <summary>
    ''' Each "[name]" line opens a new section dictionary, and following key=value lines go into the
    ''' latest one. A pair before any section meets a Nothing dictionary and fails. A repeated key
    ''' in one section makes Add throw. Blank and other lines are dropped.
    ''' </summary>
    Public Sub lireFichierINI(ByVal cheminFichier As String)

        Dim lecteur As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(cheminFichier, System.Text.Encoding.GetEncoding("Windows-1252"))

        typeFichier = FichierType.ini

        Dim ligne As String
        Dim cpl As Dictionary(Of String, String) = Nothing

        Do Until lecteur.EndOfStream = True

            ligne = lecteur.ReadLine()

            If ligne.StartsWith("//") Then
                Dim option_ As New UneOption
                option_.type = OptionType.commmentaire
                option_.nom = ligne
                Me.addOption(option_)


            ElseIf ligne.StartsWith("[") Then
                Dim option_ As New UneOption
                option_.type = OptionType.balise
                ' "[Graphics]" gives "Graphics"; any text after the closing bracket is ignored.
                Dim balise As String = ligne.Split("["c).ElementAt(1)
                balise = balise.Split("]"c).ElementAt(0)
                option_.nom = balise

                cpl = New Dictionary(Of String, String)
                option_.data = New ArrayList
                option_.data.Add(cpl)
                Me.addOption(option_)
            ElseIf ligne.Contains("=") Then

                Dim cleCouple As String = ligne.Split("="c).ElementAt(0)
                ' Only the first "=" splits, so "a=b=c" gives key "a" and value "b=c". Neither
                ' part is trimmed.
                Dim valeurCouple As String = ligne.Substring(ligne.IndexOf("=") + 1)

                cpl.Add(cleCouple, valeurCouple)
            End If
            'Balise ou commentaire
        Loop


        lecteur.Close()
    End Sub


    Public Sub ecrireFichierINI(ByVal cheminFichier As String)
        Dim ecrivain As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(cheminFichier, False, System.Text.Encoding.GetEncoding("Windows-1252"))

        For Each option_ As UneOption In Me.contenu

            If option_.type = OptionType.commmentaire Then
                ecrivain.WriteLine(option_.nom)

            ElseIf option_.type = OptionType.balise Then
                ecrivain.WriteLine("[" + option_.nom + "]")

                ' The same dictionary object that was filled while reading, so pairs changed
                ' through the indexer are written here.
                Dim cpl As Dictionary(Of String, String) = option_.data(0)

                For Each lignes As KeyValuePair(Of String, String) In cpl
                    ecrivain.WriteLine(lignes.Key + "=" + lignes.Value)
                Next

                ' Each section is followed by a blank line, because the reader discards blank
                ' lines and they are rebuilt here.
                ecrivain.WriteLine("")

            End If

        Next

        ecrivain.Close()
    End Sub

End Class
