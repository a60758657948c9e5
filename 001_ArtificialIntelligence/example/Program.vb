' Fills a few related tables of Parts_of_SpeechDataSet, follows the relations both ways,
' then saves the DataSet as XML and reads it back.
Module Program
    Sub Main()
        Dim ds As New Parts_of_SpeechDataSet()

        ' NewRow returns a detached row typed as DataRow; the cast exposes the typed properties,
        ' and the row only joins the table once Rows.Add runs.
        Dim tag As Parts_of_SpeechDataSet.Penn_TagSetRow = CType(ds.Penn_TagSet.NewRow(), Parts_of_SpeechDataSet.Penn_TagSetRow)
        tag.POS_Tag = "NN"
        tag.Description = "Noun, singular or mass"
        ds.Penn_TagSet.Rows.Add(tag)
        ' Each word row carries "NN" in POS, the same value as the tag row's POS_Tag.
        For Each word As String In New String() {"dog", "table"}
            Dim pos As Parts_of_SpeechDataSet._Penn_Part_of_speechRow = CType(ds._Penn_Part_of_speech.NewRow(), Parts_of_SpeechDataSet._Penn_Part_of_speechRow)
            pos.Word = word
            pos.POS = "NN"
            ds._Penn_Part_of_speech.Rows.Add(pos)
        Next

        Dim noun As Parts_of_SpeechDataSet.WN_NounRow = CType(ds.WN_Noun.NewRow(), Parts_of_SpeechDataSet.WN_NounRow)
        noun.Noun = "day"
        ds.WN_Noun.Rows.Add(noun)
        Dim antonym As Parts_of_SpeechDataSet.WN_AntonymRow = CType(ds.WN_Antonym.NewRow(), Parts_of_SpeechDataSet.WN_AntonymRow)
        ' The parent row is assigned instead of a key value, so the child's link to "day" is set
        ' from the noun row itself.
        antonym.WN_NounRow = noun
        antonym.Antonym = "night"
        ds.WN_Antonym.Rows.Add(antonym)
        ' This row goes through the untyped DataRow indexer, using the table's column object
        ' rather than a typed property.
        Dim synonym As DataRow = ds.WN_Synonym.NewRow()
        synonym(ds.WN_Synonym.NounColumn) = "day"
        ds.WN_Synonym.Rows.Add(synonym)

        Dim group As Parts_of_SpeechDataSet.WG_EventGroupsRow = CType(ds.WG_EventGroups.NewRow(), Parts_of_SpeechDataSet.WG_EventGroupsRow)
        group.EventGroup = "weather"
        ds.WG_EventGroups.Rows.Add(group)
        Dim eventWord As Parts_of_SpeechDataSet.WG_EventWordsRow = CType(ds.WG_EventWords.NewRow(), Parts_of_SpeechDataSet.WG_EventWordsRow)
        ' The event word names its group by the string "weather", which matches group.EventGroup
        ' set above.
        eventWord.EventGroup = "weather"
        eventWord._Event = "storm"
        ds.WG_EventWords.Rows.Add(eventWord)

        Console.WriteLine("Tables: " & ds.Tables.Count & ", relations: " & ds.Relations.Count)
        ' The loop walks from the tag to its child rows, then from each child back to its parent,
        ' so both directions are followed.
        For Each pos As Parts_of_SpeechDataSet._Penn_Part_of_speechRow In tag._GetPenn_Part_of_speechRows()
            Console.WriteLine("Tag " & tag.POS_Tag & " has word " & pos.Word & "; its tag: " & pos.Penn_TagSetRow.Description)
        Next
        ' The (0) indexing needs each getter to return at least one row; an empty array would
        ' throw IndexOutOfRangeException.
        Console.WriteLine("Noun " & noun.Noun & ": antonym " & noun.GetWN_AntonymRows()(0).Antonym _
            & ", synonym rows " & noun.GetWN_SynonymRows().Length & " of type " & noun.GetWN_SynonymRows()(0).GetType().Name _
            & "; the antonym's noun: " & antonym.WN_NounRow.Noun)
        Console.WriteLine("Event group " & group.EventGroup & " has " & group.GetWG_EventWordsRows()(0)._Event _
            & "; the word's group: " & eventWord.WG_EventGroupsRow.EventGroup)

        Dim file As String = Path.Combine(Path.GetTempPath(), "Parts_of_SpeechDataSet.xml")
        ' WriteSchema puts the schema in the file alongside the rows.
        ds.WriteXml(file, XmlWriteMode.WriteSchema)
        Console.WriteLine("Written to " & file)
        Dim loaded As New Parts_of_SpeechDataSet()
        ' The file is read into a fresh DataSet, so the antonym-to-noun link printed next comes
        ' from the file alone.
        loaded.ReadXml(file)
        Dim read As Parts_of_SpeechDataSet.WN_AntonymRow = CType(loaded.WN_Antonym.Rows(0), Parts_of_SpeechDataSet.WN_AntonymRow)
        Console.WriteLine("Read back: antonym of " & read.WN_NounRow.Noun & " is " & read.Antonym)
    End Sub
End Module
