''' <summary>
''' MyRomInfoHotfix: reads the MAME output that step 1 of the Setup Wizard writes, cfg\li.txt
''' (-listxml or -listinfo) and cfg\sets.txt (-verifyroms), and writes cfg\myrominfo.txt with five
''' lines for each of the user's games: name= and its parent (or itself), its short name, its
''' description, its control type and the set whose ROMs it uses.
''' </summary>
Module MyRomInfo
#Region " Constants "

    Private Const CloneOf As String = "cloneof"
    Private Const Description As String = "description"
#End Region

    Sub Main()
        load()
    End Sub

    Sub load()
        Dim cfg As String = Application.StartupPath & "\cfg\"
        ' A set is one of the user's games when -verifyroms found it good or best available.
        Dim mine As New Hashtable
        For Each line As String In File.ReadAllLines(cfg & "sets.txt")
            If line.StartsWith("romset ") And (line.EndsWith(" is good") Or line.EndsWith(" is best available")) Then
                mine(line.Split(" "c)(1)) = True
            End If
        Next

        Dim sw As New StreamWriter(cfg & "myrominfo.txt")
        Dim game As Hashtable = Nothing
        If File.ReadAllText(cfg & "li.txt").TrimStart().StartsWith("<") Then
            ' -listxml: a DOCTYPE with an inline DTD comes first.
            Dim reader As XmlReader = XmlReader.Create(cfg & "li.txt", New XmlReaderSettings With {.DtdProcessing = DtdProcessing.Parse})
            Dim doc As New XmlDocument
            doc.Load(reader)
            For Each node As XmlElement In doc.GetElementsByTagName("game")
                game = New Hashtable
                game("name") = node.GetAttribute("name")
                game(CloneOf) = node.GetAttribute(CloneOf)
                game("romof") = node.GetAttribute("romof")
                If node.Item(Description) IsNot Nothing Then game(Description) = node.Item(Description).InnerText
                If node.Item("input") IsNot Nothing Then game("control") = node.Item("input").GetAttribute("control")
                WriteGame(sw, game, mine)
            Next
            reader.Close()
        Else
            ' -listinfo: "game (" blocks of "key value" lines up to the closing ")".
            For Each line As String In File.ReadAllLines(cfg & "li.txt")
                line = line.Trim()
                If line = "game (" Then
                    game = New Hashtable
                ElseIf line = ")" And game IsNot Nothing Then
                    WriteGame(sw, game, mine)
                    game = Nothing
                ElseIf game IsNot Nothing And line.Contains(" ") Then
                    Dim key As String = line.Substring(0, line.IndexOf(" "))
                    Dim value As String = line.Substring(key.Length + 1).Trim(""""c, " "c)
                    If key = "input" Then
                        Dim words() As String = value.Split(" "c)
                        Dim i As Integer = Array.IndexOf(words, "control")
                        If i >= 0 Then game("control") = words(i + 1)
                    ElseIf Not game.ContainsKey(key) Then
                        game(key) = value
                    End If
                End If
            Next
        End If
        sw.Close()
    End Sub

    ''' <summary>Writes the five lines of one game, in li.txt's order, when it is one of the user's games.</summary>
    Sub WriteGame(ByVal sw As StreamWriter, ByVal game As Hashtable, ByVal mine As Hashtable)
        Dim name As String = game("name")
        If Not mine.ContainsKey(name) Then Exit Sub
        sw.WriteLine("name=" & If(game(CloneOf) = "", name, game(CloneOf)))
        sw.WriteLine(name)
        sw.WriteLine(game(Description))
        sw.WriteLine(game("control"))
        sw.WriteLine(If(game("romof") = "", name, game("romof")))
    End Sub
End Module
