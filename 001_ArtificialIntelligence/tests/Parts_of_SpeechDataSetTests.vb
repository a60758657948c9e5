''' <summary>
''' Checks a typed DataSet of 36 string-only word tables. It covers the table names and their order,
''' the row class each table creates, null columns, and both directions of each relation. It also
''' checks that typed table properties and rows survive XML, XmlSerializer, BinaryFormatter, Clone
''' and table removal. Filled builds a small fixture of one tag with one word and one noun with one
''' antonym, and AssertFilledRowsRead checks that fixture after each round trip.
''' AssertTypedPropertiesBound checks that each DataTable property still points at the live table in
''' Tables.
''' </summary>
Public Class Parts_of_SpeechDataSetTests

    ''' <summary>
    ''' The order must match ds.Tables exactly, because Assert.Equal compares the sequences item by
    ''' item. Hyphens and spaces in these names become underscores in the property names, for
    ''' example "Penn_Part-of-speech" is reached as _Penn_Part_of_speech and "Sentence Examples" as
    ''' Sentence_Examples.
    ''' </summary>
    Private Shared ReadOnly TableNames As String() = {
        "ANC-written-lemma", "Lexicon-coca", "Lexicon-glowbe", "Moby_Part-of-speech", "Moby_TagSet",
        "Penn_Part-of-speech", "Penn_TagSet", "Sentence Examples", "SentenceGrammar", "Sentiment",
        "W_Adjective", "W_Adverb", "W_Conjunction", "W_Definite Article", "W_Homophones", "W_Interjection",
        "WG_EventGroups", "WG_EventWords", "WG_ObjectGroups", "WG_ObjectWords", "WG_SubjectGroups",
        "WG_SubjectWords", "WN_Antonym", "WN_Holonym", "WN_Hypernym", "WN_Meronym", "WN_Noun",
        "WN_NounPhrase", "WN_ProNoun", "WN_ProperNoun_Names", "WN_ProperNoun_Place", "WN_Synonym",
        "WV_InTransitiveVerb", "WV_ParticipleVerb", "WV_TransitiveVerb", "WV_Verb"}

    ' Every typed table property must return the table of the same name in Tables.
    Private Shared Sub AssertTypedPropertiesBound(ds As Parts_of_SpeechDataSet)
        Dim bound = 0
        ' Only properties whose type derives from DataTable are counted, so collection properties
        ' such as Tables and Relations are skipped.
        For Each p In GetType(Parts_of_SpeechDataSet).GetProperties()
            If GetType(DataTable).IsAssignableFrom(p.PropertyType) Then
                Dim table = CType(p.GetValue(ds), DataTable)
                Assert.NotNull(table)
                ' Assert.Same checks identity, so a property still pointing at a table from before
                ' a clone or deserialization fails here even if the names match.
                Assert.Same(ds.Tables(table.TableName), table)
                bound += 1
            End If
        Next
        ' 36 is one property per name in TableNames; a missing or extra DataTable property changes
        ' the count.
        Assert.Equal(36, bound)
    End Sub

    Private Shared Function Filled() As Parts_of_SpeechDataSet
        Dim ds As New Parts_of_SpeechDataSet()
        ' Rows.Add with values fills columns in column order, so "NN" goes to POS_Tag and "Noun"
        ' to Description.
        ds.Penn_TagSet.Rows.Add("NN", "Noun")
        ds._Penn_Part_of_speech.Rows.Add("dog", "NN")
        ds.WN_Noun.Rows.Add("day")
        ds.WN_Antonym.Rows.Add("day", "night")
        Return ds
    End Function

    ''' <summary>
    ''' Single() fails on zero or several children, so a row that was lost or duplicated during a
    ''' round trip is caught.
    ''' </summary>
    Private Shared Sub AssertFilledRowsRead(ds As Parts_of_SpeechDataSet)
        Dim tag = CType(ds.Penn_TagSet.Rows(0), Parts_of_SpeechDataSet.Penn_TagSetRow)
        Assert.Equal("NN", tag.POS_Tag)
        Assert.Equal("dog", tag._GetPenn_Part_of_speechRows().Single().Word)
        Dim antonym = CType(ds.WN_Antonym.Rows(0), Parts_of_SpeechDataSet.WN_AntonymRow)
        Assert.Equal("day", antonym.WN_NounRow.Noun)
        Assert.Equal("night", antonym.Antonym)
    End Sub

    <Fact>
    Public Sub CreatesAllTablesAndRelationsWithTypedProperties()
        Dim ds As New Parts_of_SpeechDataSet()
        Assert.Equal(TableNames, ds.Tables.Cast(Of DataTable)().Select(Function(t) t.TableName))
        Assert.Equal(20, ds.Relations.Count)
        Assert.All(ds.Tables.Cast(Of DataTable)(), Sub(t) Assert.All(t.Columns.Cast(Of DataColumn)(), Sub(c) Assert.Equal(GetType(String), c.DataType)))
        AssertTypedPropertiesBound(ds)
    End Sub

    <Fact>
    Public Sub EachTableMakesItsRowClass()
        Dim ds As New Parts_of_SpeechDataSet()
        For Each table As DataTable In ds.Tables
            ' WV_ tables and Lexicon-glowbe create plain DataRow objects; every other table
            ' creates the class named by swapping DataTable for Row in its table class name, for
            ' example a WN_NounDataTable gives WN_NounRow.
            Dim expected = If(table.TableName.StartsWith("WV_") OrElse table.TableName = "Lexicon-glowbe",
                              "DataRow", table.GetType().Name.Replace("DataTable", "Row"))
            Assert.Equal(expected, table.NewRow().GetType().Name)
        Next
        Dim words = CType(ds.WG_EventWords.NewRow(), Parts_of_SpeechDataSet.WG_EventWordsRow)
        words._Event = "storm"
        words.DEFINED = "yes"
        ' The _Event property is backed by the column named Event, reached here through the string
        ' indexer.
        Assert.Equal("storm", words("Event"))
        Assert.Equal("yes", words.DEFINED)
    End Sub

    <Fact>
    Public Sub NullColumnsAreReportedAndThrowWhenRead()
        ' A row fresh from NewRow has no value in its columns, so the Is...Null check reports true
        ' before anything is set.
        Dim tag = CType(New Parts_of_SpeechDataSet().Penn_TagSet.NewRow(), Parts_of_SpeechDataSet.Penn_TagSetRow)
        Assert.True(tag.IsPOS_TagNull())
        tag.POS_Tag = "NN"
        Assert.False(tag.IsPOS_TagNull())
        tag.SetPOS_TagNull()
        Assert.True(tag.IsPOS_TagNull())
        ' Reading a null column through its typed property throws StrongTypingException, and the
        ' message uses the column name with a space, 'POS Tag', not the property name.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() tag.POS_Tag)
        Assert.Contains("'POS Tag' in table 'Penn_TagSet'", e.Message)
    End Sub

    <Fact>
    Public Sub NavigatesEachRelationBothWays()
        Dim ds As New Parts_of_SpeechDataSet()
        Dim tag = CType(ds.Penn_TagSet.Rows.Add("NN", "Noun"), Parts_of_SpeechDataSet.Penn_TagSetRow)
        Dim pos = CType(ds._Penn_Part_of_speech.Rows.Add("dog", "NN"), Parts_of_SpeechDataSet._Penn_Part_of_speechRow)
        ' Both rows take "NN" as their only value, and that value ties them to the tag as its
        ' children.
        Dim lemma = ds._ANC_written_lemma.Rows.Add("NN")
        Dim coca = ds._Lexicon_coca.Rows.Add("NN")
        Assert.Same(pos, tag._GetPenn_Part_of_speechRows().Single())
        Assert.Same(lemma, tag._GetANC_written_lemmaRows().Single())
        Assert.Same(coca, tag._GetLexicon_cocaRows().Single())
        Assert.Same(tag, pos.Penn_TagSetRow)

        ' The child row holds "N", the second value here, and mobyTag still finds it, so the link
        ' runs through this table's second column.
        Dim mobyTag = CType(ds.Moby_TagSet.Rows.Add("noun", "N"), Parts_of_SpeechDataSet.Moby_TagSetRow)
        Dim moby = ds._Moby_Part_of_speech.Rows.Add("N")
        Assert.Same(moby, mobyTag._GetMoby_Part_of_speechRows().Single())

        Dim grammar = CType(ds.SentenceGrammar.Rows.Add("simple", "S V O"), Parts_of_SpeechDataSet.SentenceGrammarRow)
        Dim example = CType(ds.Sentence_Examples.Rows.Add("simple", "I run."), Parts_of_SpeechDataSet.Sentence_ExamplesRow)
        Assert.Same(example, grammar.GetSentence_ExamplesRows().Single())
        Assert.Same(grammar, example.SentenceGrammarRow)

        Dim eventGroup = CType(ds.WG_EventGroups.Rows.Add("weather"), Parts_of_SpeechDataSet.WG_EventGroupsRow)
        ' The values are group, then DEFINED, then Event.
        Dim eventWord = CType(ds.WG_EventWords.Rows.Add("weather", "yes", "storm"), Parts_of_SpeechDataSet.WG_EventWordsRow)
        Dim objectGroup = CType(ds.WG_ObjectGroups.Rows.Add("tools"), Parts_of_SpeechDataSet.WG_ObjectGroupsRow)
        Dim objectWord = CType(ds.WG_ObjectWords.Rows.Add("tools", "yes", "hammer"), Parts_of_SpeechDataSet.WG_ObjectWordsRow)
        Dim subjectGroup = CType(ds.WG_SubjectGroups.Rows.Add("people"), Parts_of_SpeechDataSet.WG_SubjectGroupsRow)
        ' WG_SubjectWords takes the word first and the group second, the reverse of the event and
        ' object word tables.
        Dim subjectWord = CType(ds.WG_SubjectWords.Rows.Add("she", "people"), Parts_of_SpeechDataSet.WG_SubjectWordsRow)
        Assert.Same(eventWord, eventGroup.GetWG_EventWordsRows().Single())
        Assert.Same(objectWord, objectGroup.GetWG_ObjectWordsRows().Single())
        Assert.Same(subjectWord, subjectGroup.GetWG_SubjectWordsRows().Single())
        Assert.Same(eventGroup, eventWord.WG_EventGroupsRow)
        Assert.Same(objectGroup, objectWord.WG_ObjectGroupsRow)
        Assert.Same(subjectGroup, subjectWord.WG_SubjectGroupsRow)

        Dim noun = CType(ds.WN_Noun.Rows.Add("day"), Parts_of_SpeechDataSet.WN_NounRow)
        Dim antonym = CType(ds.WN_Antonym.Rows.Add("day", "night"), Parts_of_SpeechDataSet.WN_AntonymRow)
        Dim holonym = CType(ds.WN_Holonym.Rows.Add("day", "week"), Parts_of_SpeechDataSet.WN_HolonymRow)
        Dim hypernym = CType(ds.WN_Hypernym.Rows.Add("day", "time"), Parts_of_SpeechDataSet.WN_HypernymRow)
        Dim meronym = CType(ds.WN_Meronym.Rows.Add("day", "hour"), Parts_of_SpeechDataSet.WN_MeronymRow)
        Assert.Same(antonym, noun.GetWN_AntonymRows().Single())
        Assert.Same(holonym, noun.GetWN_HolonymRows().Single())
        Assert.Same(hypernym, noun.GetWN_HypernymRows().Single())
        Assert.Same(meronym, noun.GetWN_MeronymRows().Single())
        ' Each of these single-column tables links to the noun through its only column, so "day"
        ' alone makes the row a child of noun.
        Assert.Same(ds.WN_NounPhrase.Rows.Add("day"), noun.GetWN_NounPhraseRows().Single())
        Assert.Same(ds.WN_ProNoun.Rows.Add("day"), noun.GetWN_ProNounRows().Single())
        Assert.Same(ds.WN_ProperNoun_Names.Rows.Add("day"), noun.GetWN_ProperNoun_NamesRows().Single())
        Assert.Same(ds.WN_ProperNoun_Place.Rows.Add("day"), noun.GetWN_ProperNoun_PlaceRows().Single())
        Assert.Same(ds.WN_Synonym.Rows.Add("day"), noun.GetWN_SynonymRows().Single())
        ' The children are held as Object, so child.WN_NounRow is a late-bound call resolved at
        ' run time.
        For Each child In New Object() {antonym, holonym, hypernym, meronym}
            Assert.Same(noun, child.WN_NounRow)
        Next

        ' Setting a parent property moves the child to that parent.
        Dim night = CType(ds.WN_Noun.Rows.Add("night"), Parts_of_SpeechDataSet.WN_NounRow)
        antonym.WN_NounRow = night
        pos.Penn_TagSetRow = CType(ds.Penn_TagSet.Rows.Add("VB", "Verb"), Parts_of_SpeechDataSet.Penn_TagSetRow)
        example.SentenceGrammarRow = CType(ds.SentenceGrammar.Rows.Add("question", "V S O"), Parts_of_SpeechDataSet.SentenceGrammarRow)
        eventWord.WG_EventGroupsRow = CType(ds.WG_EventGroups.Rows.Add("sport"), Parts_of_SpeechDataSet.WG_EventGroupsRow)
        Assert.Equal({"night", "VB", "question", "sport"}, {antonym.Noun, pos.POS, example.SentenceType, eventWord.EventGroup})
        Assert.Same(antonym, night.GetWN_AntonymRows().Single())
    End Sub

    <Fact>
    Public Sub ARowWithNoChildrenGivesAnEmptyTypedArray()
        Dim ds As New Parts_of_SpeechDataSet()
        Dim noun = CType(ds.WN_Noun.Rows.Add("lonely"), Parts_of_SpeechDataSet.WN_NounRow)
        Assert.Empty(noun.GetWN_SynonymRows())
        ' With no children the method still returns an array of the typed row class, not a DataRow
        ' array.
        Assert.IsType(Of Parts_of_SpeechDataSet.WN_SynonymRow())(noun.GetWN_SynonymRows())
        Dim antonym = CType(ds.WN_Antonym.Rows.Add("other", "x"), Parts_of_SpeechDataSet.WN_AntonymRow)
        ' A key with no matching parent gives Nothing rather than an exception, and adding that
        ' orphan row was accepted.
        Assert.Null(antonym.WN_NounRow)
    End Sub

    <Fact>
    Public Sub WritesAndReadsXml()
        Dim text As New StringWriter()
        ' WriteSchema writes the schema inline before the rows.
        Filled().WriteXml(text, XmlWriteMode.WriteSchema)
        Dim ds As New Parts_of_SpeechDataSet()
        ds.ReadXml(New StringReader(text.ToString()))
        AssertFilledRowsRead(ds)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXmlSerializer()
        Dim serializer As New XmlSerializer(GetType(Parts_of_SpeechDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, Filled())
        Dim ds = CType(serializer.Deserialize(New StringReader(text.ToString())), Parts_of_SpeechDataSet)
        AssertFilledRowsRead(ds)
        ' After XmlSerializer builds the object, each typed property must point at a deserialized
        ' table, not at an empty one from construction.
        AssertTypedPropertiesBound(ds)
    End Sub

    <Fact>
    Public Sub TypedSchemaIsAddedOnlyOnce()
        Dim xs As New Xml.Schema.XmlSchemaSet()
        Dim type = Parts_of_SpeechDataSet.GetTypedDataSetSchema(xs)
        ' Calling again with the same set must not add a second schema.
        Parts_of_SpeechDataSet.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Count)
        Dim any = CType(CType(type.Particle, Xml.Schema.XmlSchemaSequence).Items(0), Xml.Schema.XmlSchemaAny)
        ' The sequence's first item is an xs:any limited to the DataSet's own namespace.
        Assert.Equal("http://tempuri.org/Parts_of_SpeechDataSet.xsd", any.Namespace)
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml)>
    <InlineData(SerializationFormat.Binary)>
    Public Sub RoundTripsThroughBinaryFormatter(format As SerializationFormat)
        Dim original = Filled()
        ' Both RemotingFormat values are run through the same BinaryFormatter path.
        original.RemotingFormat = format
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, original)
        ' The stream is rewound, otherwise Deserialize would start reading at its end.
        stream.Position = 0
        Dim ds = CType(formatter.Deserialize(stream), Parts_of_SpeechDataSet)
        AssertTypedPropertiesBound(ds)
        AssertFilledRowsRead(ds)
        ' All 20 relations must come back, not just tables and rows.
        Assert.Equal(20, ds.Relations.Count)
    End Sub

    <Fact>
    Public Sub CloneIsTypedEmptyAndBound()
        ' Clone copies the structure but not the rows, so the clone has empty tables that must
        ' still create typed rows.
        Dim clone = CType(Filled().Clone(), Parts_of_SpeechDataSet)
        AssertTypedPropertiesBound(clone)
        Assert.Empty(clone.Penn_TagSet.Rows)
        clone.WN_Noun.Rows.Add("cloned")
        Assert.IsType(Of Parts_of_SpeechDataSet.WN_NounRow)(clone.WN_Noun.Rows(0))
    End Sub

    <Fact>
    Public Sub RemovingATableRebindsTheTypedProperties()
        Dim ds As New Parts_of_SpeechDataSet()
        ' Removing a table by name sets its typed property to Nothing, while the other properties
        ' stay bound.
        ds.Tables.Remove("Lexicon-glowbe")
        Assert.Null(ds._Lexicon_glowbe)
        Assert.NotNull(ds._Lexicon_coca)
    End Sub
End Class
