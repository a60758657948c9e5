Partial Public Class Parts_of_SpeechDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me._tableANC_written_lemma = CType(MyBase.Tables("ANC-written-lemma"),_ANC_written_lemmaDataTable)
        If (initTable = true) Then
            If (Not (Me._tableANC_written_lemma) Is Nothing) Then
                Me._tableANC_written_lemma.InitVars
            End If
        End If
        Me._tableLexicon_coca = CType(MyBase.Tables("Lexicon-coca"),_Lexicon_cocaDataTable)
        If (initTable = true) Then
            If (Not (Me._tableLexicon_coca) Is Nothing) Then
                Me._tableLexicon_coca.InitVars
            End If
        End If
        Me._tableLexicon_glowbe = CType(MyBase.Tables("Lexicon-glowbe"),_Lexicon_glowbeDataTable)
        If (initTable = true) Then
            If (Not (Me._tableLexicon_glowbe) Is Nothing) Then
                Me._tableLexicon_glowbe.InitVars
            End If
        End If
        Me._tableMoby_Part_of_speech = CType(MyBase.Tables("Moby_Part-of-speech"),_Moby_Part_of_speechDataTable)
        If (initTable = true) Then
            If (Not (Me._tableMoby_Part_of_speech) Is Nothing) Then
                Me._tableMoby_Part_of_speech.InitVars
            End If
        End If
        Me.tableMoby_TagSet = CType(MyBase.Tables("Moby_TagSet"),Moby_TagSetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMoby_TagSet) Is Nothing) Then
                Me.tableMoby_TagSet.InitVars
            End If
        End If
        Me._tablePenn_Part_of_speech = CType(MyBase.Tables("Penn_Part-of-speech"),_Penn_Part_of_speechDataTable)
        If (initTable = true) Then
            If (Not (Me._tablePenn_Part_of_speech) Is Nothing) Then
                Me._tablePenn_Part_of_speech.InitVars
            End If
        End If
        Me.tablePenn_TagSet = CType(MyBase.Tables("Penn_TagSet"),Penn_TagSetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePenn_TagSet) Is Nothing) Then
                Me.tablePenn_TagSet.InitVars
            End If
        End If
        Me.tableSentence_Examples = CType(MyBase.Tables("Sentence Examples"),Sentence_ExamplesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSentence_Examples) Is Nothing) Then
                Me.tableSentence_Examples.InitVars
            End If
        End If
        Me.tableSentenceGrammar = CType(MyBase.Tables("SentenceGrammar"),SentenceGrammarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSentenceGrammar) Is Nothing) Then
                Me.tableSentenceGrammar.InitVars
            End If
        End If
        Me.tableSentiment = CType(MyBase.Tables("Sentiment"),SentimentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSentiment) Is Nothing) Then
                Me.tableSentiment.InitVars
            End If
        End If
        Me.tableW_Adjective = CType(MyBase.Tables("W_Adjective"),W_AdjectiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableW_Adjective) Is Nothing) Then
                Me.tableW_Adjective.InitVars
            End If
        End If
        Me.tableW_Adverb = CType(MyBase.Tables("W_Adverb"),W_AdverbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableW_Adverb) Is Nothing) Then
                Me.tableW_Adverb.InitVars
            End If
        End If
        Me.tableW_Conjunction = CType(MyBase.Tables("W_Conjunction"),W_ConjunctionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableW_Conjunction) Is Nothing) Then
                Me.tableW_Conjunction.InitVars
            End If
        End If
        Me.tableW_Definite_Article = CType(MyBase.Tables("W_Definite Article"),W_Definite_ArticleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableW_Definite_Article) Is Nothing) Then
                Me.tableW_Definite_Article.InitVars
            End If
        End If
        Me.tableW_Homophones = CType(MyBase.Tables("W_Homophones"),W_HomophonesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableW_Homophones) Is Nothing) Then
                Me.tableW_Homophones.InitVars
            End If
        End If
        Me.tableW_Interjection = CType(MyBase.Tables("W_Interjection"),W_InterjectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableW_Interjection) Is Nothing) Then
                Me.tableW_Interjection.InitVars
            End If
        End If
        Me.tableWG_EventGroups = CType(MyBase.Tables("WG_EventGroups"),WG_EventGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWG_EventGroups) Is Nothing) Then
                Me.tableWG_EventGroups.InitVars
            End If
        End If
        Me.tableWG_EventWords = CType(MyBase.Tables("WG_EventWords"),WG_EventWordsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWG_EventWords) Is Nothing) Then
                Me.tableWG_EventWords.InitVars
            End If
        End If
        Me.tableWG_ObjectGroups = CType(MyBase.Tables("WG_ObjectGroups"),WG_ObjectGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWG_ObjectGroups) Is Nothing) Then
                Me.tableWG_ObjectGroups.InitVars
            End If
        End If
        Me.tableWG_ObjectWords = CType(MyBase.Tables("WG_ObjectWords"),WG_ObjectWordsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWG_ObjectWords) Is Nothing) Then
                Me.tableWG_ObjectWords.InitVars
            End If
        End If
        Me.tableWG_SubjectGroups = CType(MyBase.Tables("WG_SubjectGroups"),WG_SubjectGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWG_SubjectGroups) Is Nothing) Then
                Me.tableWG_SubjectGroups.InitVars
            End If
        End If
        Me.tableWG_SubjectWords = CType(MyBase.Tables("WG_SubjectWords"),WG_SubjectWordsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWG_SubjectWords) Is Nothing) Then
                Me.tableWG_SubjectWords.InitVars
            End If
        End If
        Me.tableWN_Antonym = CType(MyBase.Tables("WN_Antonym"),WN_AntonymDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWN_Antonym) Is Nothing) Then
                Me.tableWN_Antonym.InitVars
            End If
        End If
        Me.tableWN_Holonym = CType(MyBase.Tables("WN_Holonym"),WN_HolonymDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWN_Holonym) Is Nothing) Then
                Me.tableWN_Holonym.InitVars
            End If
        End If
        Me.tableWN_Hypernym = CType(MyBase.Tables("WN_Hypernym"),WN_HypernymDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWN_Hypernym) Is Nothing) Then
                Me.tableWN_Hypernym.InitVars
            End If
        End If
        Me.tableWN_Meronym = CType(MyBase.Tables("WN_Meronym"),WN_MeronymDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWN_Meronym) Is Nothing) Then
                Me.tableWN_Meronym.InitVars
            End If
        End If
        Me.tableWN_Noun = CType(MyBase.Tables("WN_Noun"),WN_NounDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWN_Noun) Is Nothing) Then
                Me.tableWN_Noun.InitVars
            End If
        End If
        Me.tableWN_NounPhrase = CType(MyBase.Tables("WN_NounPhrase"),WN_NounPhraseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWN_NounPhrase) Is Nothing) Then
                Me.tableWN_NounPhrase.InitVars
            End If
        End If
        Me.tableWN_ProNoun = CType(MyBase.Tables("WN_ProNoun"),WN_ProNounDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWN_ProNoun) Is Nothing) Then
                Me.tableWN_ProNoun.InitVars
            End If
        End If
        Me.tableWN_ProperNoun_Names = CType(MyBase.Tables("WN_ProperNoun_Names"),WN_ProperNoun_NamesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWN_ProperNoun_Names) Is Nothing) Then
                Me.tableWN_ProperNoun_Names.InitVars
            End If
        End If
        Me.tableWN_ProperNoun_Place = CType(MyBase.Tables("WN_ProperNoun_Place"),WN_ProperNoun_PlaceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWN_ProperNoun_Place) Is Nothing) Then
                Me.tableWN_ProperNoun_Place.InitVars
            End If
        End If
        Me.tableWN_Synonym = CType(MyBase.Tables("WN_Synonym"),WN_SynonymDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWN_Synonym) Is Nothing) Then
                Me.tableWN_Synonym.InitVars
            End If
        End If
        Me.tableWV_InTransitiveVerb = CType(MyBase.Tables("WV_InTransitiveVerb"),WV_InTransitiveVerbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWV_InTransitiveVerb) Is Nothing) Then
                Me.tableWV_InTransitiveVerb.InitVars
            End If
        End If
        Me.tableWV_ParticipleVerb = CType(MyBase.Tables("WV_ParticipleVerb"),WV_ParticipleVerbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWV_ParticipleVerb) Is Nothing) Then
                Me.tableWV_ParticipleVerb.InitVars
            End If
        End If
        Me.tableWV_TransitiveVerb = CType(MyBase.Tables("WV_TransitiveVerb"),WV_TransitiveVerbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWV_TransitiveVerb) Is Nothing) Then
                Me.tableWV_TransitiveVerb.InitVars
            End If
        End If
        Me.tableWV_Verb = CType(MyBase.Tables("WV_Verb"),WV_VerbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWV_Verb) Is Nothing) Then
                Me.tableWV_Verb.InitVars
            End If
        End If
        Me._relationANC_written_lemmaPenn_TagSet = Me.Relations("ANC-written-lemmaPenn_TagSet")
        Me._relationLexicon_cocaPenn_TagSet = Me.Relations("Lexicon-cocaPenn_TagSet")
        Me._relationPOSPart_of_speech = Me.Relations("POSPart-of-speech")
        Me._relationPenn_Part_of_speechPenn_TagSet = Me.Relations("Penn_Part-of-speechPenn_TagSet")
        Me.relationSentence_ExamplesSentenceGrammar = Me.Relations("Sentence ExamplesSentenceGrammar")
        Me.relationWG_EventWordsWG_EventGroups = Me.Relations("WG_EventWordsWG_EventGroups")
        Me.relationWG_ObjectGroupsWG_ObjectWords = Me.Relations("WG_ObjectGroupsWG_ObjectWords")
        Me.relationWG_GroupedWordsWG_WordSubjectGroup = Me.Relations("WG_GroupedWordsWG_WordSubjectGroup")
        Me.relationWN_NounWN_Antonym = Me.Relations("WN_NounWN_Antonym")
        Me.relationWN_NounWN_Holonym = Me.Relations("WN_NounWN_Holonym")
        Me.relationWNNounWNHypernym = Me.Relations("WNNounWNHypernym")
        Me.relationWNNounWNMeronym = Me.Relations("WNNounWNMeronym")
        Me.relationWN_NounWN_NounPhrase = Me.Relations("WN_NounWN_NounPhrase")
        Me.relationWN_NounW_ProNoun = Me.Relations("WN_NounW_ProNoun")
        Me.relationWN_NounWN_ProperNoun_Names = Me.Relations("WN_NounWN_ProperNoun_Names")
        Me.relationWN_NounWN_ProperNoun_Place = Me.Relations("WN_NounWN_ProperNoun_Place")
        Me.relationWNNounWNSynonym = Me.Relations("WNNounWNSynonym")
        Me.relationWV_VerbWV_InTransitiveVerb = Me.Relations("WV_VerbWV_InTransitiveVerb")
        Me.relationWV_VerbWV_ParticipleVerb = Me.Relations("WV_VerbWV_ParticipleVerb")
        Me.relationWV_VerbWV_TransitiveVerb = Me.Relations("WV_VerbWV_TransitiveVerb")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Parts_of_SpeechDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Parts_of_SpeechDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me._tableANC_written_lemma = New _ANC_written_lemmaDataTable()
        MyBase.Tables.Add(Me._tableANC_written_lemma)
        Me._tableLexicon_coca = New _Lexicon_cocaDataTable()
        MyBase.Tables.Add(Me._tableLexicon_coca)
        Me._tableLexicon_glowbe = New _Lexicon_glowbeDataTable()
        MyBase.Tables.Add(Me._tableLexicon_glowbe)
        Me._tableMoby_Part_of_speech = New _Moby_Part_of_speechDataTable()
        MyBase.Tables.Add(Me._tableMoby_Part_of_speech)
        Me.tableMoby_TagSet = New Moby_TagSetDataTable()
        MyBase.Tables.Add(Me.tableMoby_TagSet)
        Me._tablePenn_Part_of_speech = New _Penn_Part_of_speechDataTable()
        MyBase.Tables.Add(Me._tablePenn_Part_of_speech)
        Me.tablePenn_TagSet = New Penn_TagSetDataTable()
        MyBase.Tables.Add(Me.tablePenn_TagSet)
        Me.tableSentence_Examples = New Sentence_ExamplesDataTable()
        MyBase.Tables.Add(Me.tableSentence_Examples)
        Me.tableSentenceGrammar = New SentenceGrammarDataTable()
        MyBase.Tables.Add(Me.tableSentenceGrammar)
        Me.tableSentiment = New SentimentDataTable()
        MyBase.Tables.Add(Me.tableSentiment)
        Me.tableW_Adjective = New W_AdjectiveDataTable()
        MyBase.Tables.Add(Me.tableW_Adjective)
        Me.tableW_Adverb = New W_AdverbDataTable()
        MyBase.Tables.Add(Me.tableW_Adverb)
        Me.tableW_Conjunction = New W_ConjunctionDataTable()
        MyBase.Tables.Add(Me.tableW_Conjunction)
        Me.tableW_Definite_Article = New W_Definite_ArticleDataTable()
        MyBase.Tables.Add(Me.tableW_Definite_Article)
        Me.tableW_Homophones = New W_HomophonesDataTable()
        MyBase.Tables.Add(Me.tableW_Homophones)
        Me.tableW_Interjection = New W_InterjectionDataTable()
        MyBase.Tables.Add(Me.tableW_Interjection)
        Me.tableWG_EventGroups = New WG_EventGroupsDataTable()
        MyBase.Tables.Add(Me.tableWG_EventGroups)
        Me.tableWG_EventWords = New WG_EventWordsDataTable()
        MyBase.Tables.Add(Me.tableWG_EventWords)
        Me.tableWG_ObjectGroups = New WG_ObjectGroupsDataTable()
        MyBase.Tables.Add(Me.tableWG_ObjectGroups)
        Me.tableWG_ObjectWords = New WG_ObjectWordsDataTable()
        MyBase.Tables.Add(Me.tableWG_ObjectWords)
        Me.tableWG_SubjectGroups = New WG_SubjectGroupsDataTable()
        MyBase.Tables.Add(Me.tableWG_SubjectGroups)
        Me.tableWG_SubjectWords = New WG_SubjectWordsDataTable()
        MyBase.Tables.Add(Me.tableWG_SubjectWords)
        Me.tableWN_Antonym = New WN_AntonymDataTable()
        MyBase.Tables.Add(Me.tableWN_Antonym)
        Me.tableWN_Holonym = New WN_HolonymDataTable()
        MyBase.Tables.Add(Me.tableWN_Holonym)
        Me.tableWN_Hypernym = New WN_HypernymDataTable()
        MyBase.Tables.Add(Me.tableWN_Hypernym)
        Me.tableWN_Meronym = New WN_MeronymDataTable()
        MyBase.Tables.Add(Me.tableWN_Meronym)
        Me.tableWN_Noun = New WN_NounDataTable()
        MyBase.Tables.Add(Me.tableWN_Noun)
        Me.tableWN_NounPhrase = New WN_NounPhraseDataTable()
        MyBase.Tables.Add(Me.tableWN_NounPhrase)
        Me.tableWN_ProNoun = New WN_ProNounDataTable()
        MyBase.Tables.Add(Me.tableWN_ProNoun)
        Me.tableWN_ProperNoun_Names = New WN_ProperNoun_NamesDataTable()
        MyBase.Tables.Add(Me.tableWN_ProperNoun_Names)
        Me.tableWN_ProperNoun_Place = New WN_ProperNoun_PlaceDataTable()
        MyBase.Tables.Add(Me.tableWN_ProperNoun_Place)
        Me.tableWN_Synonym = New WN_SynonymDataTable()
        MyBase.Tables.Add(Me.tableWN_Synonym)
        Me.tableWV_InTransitiveVerb = New WV_InTransitiveVerbDataTable()
        MyBase.Tables.Add(Me.tableWV_InTransitiveVerb)
        Me.tableWV_ParticipleVerb = New WV_ParticipleVerbDataTable()
        MyBase.Tables.Add(Me.tableWV_ParticipleVerb)
        Me.tableWV_TransitiveVerb = New WV_TransitiveVerbDataTable()
        MyBase.Tables.Add(Me.tableWV_TransitiveVerb)
        Me.tableWV_Verb = New WV_VerbDataTable()
        MyBase.Tables.Add(Me.tableWV_Verb)
        Me._relationANC_written_lemmaPenn_TagSet = New Global.System.Data.DataRelation("ANC-written-lemmaPenn_TagSet", New Global.System.Data.DataColumn() {Me.tablePenn_TagSet.POS_TagColumn}, New Global.System.Data.DataColumn() {Me._tableANC_written_lemma.Field3Column}, False)
        Me.Relations.Add(Me._relationANC_written_lemmaPenn_TagSet)
        Me._relationLexicon_cocaPenn_TagSet = New Global.System.Data.DataRelation("Lexicon-cocaPenn_TagSet", New Global.System.Data.DataColumn() {Me.tablePenn_TagSet.POS_TagColumn}, New Global.System.Data.DataColumn() {Me._tableLexicon_coca.PoSColumn}, False)
        Me.Relations.Add(Me._relationLexicon_cocaPenn_TagSet)
        Me._relationPOSPart_of_speech = New Global.System.Data.DataRelation("POSPart-of-speech", New Global.System.Data.DataColumn() {Me.tableMoby_TagSet.POSColumn}, New Global.System.Data.DataColumn() {Me._tableMoby_Part_of_speech.POSColumn}, False)
        Me.Relations.Add(Me._relationPOSPart_of_speech)
        Me._relationPenn_Part_of_speechPenn_TagSet = New Global.System.Data.DataRelation("Penn_Part-of-speechPenn_TagSet", New Global.System.Data.DataColumn() {Me.tablePenn_TagSet.POS_TagColumn}, New Global.System.Data.DataColumn() {Me._tablePenn_Part_of_speech.POSColumn}, False)
        Me.Relations.Add(Me._relationPenn_Part_of_speechPenn_TagSet)
        Me.relationSentence_ExamplesSentenceGrammar = New Global.System.Data.DataRelation("Sentence ExamplesSentenceGrammar", New Global.System.Data.DataColumn() {Me.tableSentenceGrammar.SentenceTypeColumn}, New Global.System.Data.DataColumn() {Me.tableSentence_Examples.SentenceTypeColumn}, False)
        Me.Relations.Add(Me.relationSentence_ExamplesSentenceGrammar)
        Me.relationWG_EventWordsWG_EventGroups = New Global.System.Data.DataRelation("WG_EventWordsWG_EventGroups", New Global.System.Data.DataColumn() {Me.tableWG_EventGroups.EventGroupColumn}, New Global.System.Data.DataColumn() {Me.tableWG_EventWords.EventGroupColumn}, False)
        Me.Relations.Add(Me.relationWG_EventWordsWG_EventGroups)
        Me.relationWG_ObjectGroupsWG_ObjectWords = New Global.System.Data.DataRelation("WG_ObjectGroupsWG_ObjectWords", New Global.System.Data.DataColumn() {Me.tableWG_ObjectGroups.ObjectGroupColumn}, New Global.System.Data.DataColumn() {Me.tableWG_ObjectWords.ObjectGroupColumn}, False)
        Me.Relations.Add(Me.relationWG_ObjectGroupsWG_ObjectWords)
        Me.relationWG_GroupedWordsWG_WordSubjectGroup = New Global.System.Data.DataRelation("WG_GroupedWordsWG_WordSubjectGroup", New Global.System.Data.DataColumn() {Me.tableWG_SubjectGroups.SubjectGroupColumn}, New Global.System.Data.DataColumn() {Me.tableWG_SubjectWords.SubjectGroupColumn}, False)
        Me.Relations.Add(Me.relationWG_GroupedWordsWG_WordSubjectGroup)
        Me.relationWN_NounWN_Antonym = New Global.System.Data.DataRelation("WN_NounWN_Antonym", New Global.System.Data.DataColumn() {Me.tableWN_Noun.NounColumn}, New Global.System.Data.DataColumn() {Me.tableWN_Antonym.NounColumn}, False)
        Me.Relations.Add(Me.relationWN_NounWN_Antonym)
        Me.relationWN_NounWN_Holonym = New Global.System.Data.DataRelation("WN_NounWN_Holonym", New Global.System.Data.DataColumn() {Me.tableWN_Noun.NounColumn}, New Global.System.Data.DataColumn() {Me.tableWN_Holonym.NounColumn}, False)
        Me.Relations.Add(Me.relationWN_NounWN_Holonym)
        Me.relationWNNounWNHypernym = New Global.System.Data.DataRelation("WNNounWNHypernym", New Global.System.Data.DataColumn() {Me.tableWN_Noun.NounColumn}, New Global.System.Data.DataColumn() {Me.tableWN_Hypernym.NounColumn}, False)
        Me.Relations.Add(Me.relationWNNounWNHypernym)
        Me.relationWNNounWNMeronym = New Global.System.Data.DataRelation("WNNounWNMeronym", New Global.System.Data.DataColumn() {Me.tableWN_Noun.NounColumn}, New Global.System.Data.DataColumn() {Me.tableWN_Meronym.NounColumn}, False)
        Me.Relations.Add(Me.relationWNNounWNMeronym)
        Me.relationWN_NounWN_NounPhrase = New Global.System.Data.DataRelation("WN_NounWN_NounPhrase", New Global.System.Data.DataColumn() {Me.tableWN_Noun.NounColumn}, New Global.System.Data.DataColumn() {Me.tableWN_NounPhrase.NounColumn}, False)
        Me.Relations.Add(Me.relationWN_NounWN_NounPhrase)
        Me.relationWN_NounW_ProNoun = New Global.System.Data.DataRelation("WN_NounW_ProNoun", New Global.System.Data.DataColumn() {Me.tableWN_Noun.NounColumn}, New Global.System.Data.DataColumn() {Me.tableWN_ProNoun.NounColumn}, False)
        Me.Relations.Add(Me.relationWN_NounW_ProNoun)
        Me.relationWN_NounWN_ProperNoun_Names = New Global.System.Data.DataRelation("WN_NounWN_ProperNoun_Names", New Global.System.Data.DataColumn() {Me.tableWN_Noun.NounColumn}, New Global.System.Data.DataColumn() {Me.tableWN_ProperNoun_Names.NounColumn}, False)
        Me.Relations.Add(Me.relationWN_NounWN_ProperNoun_Names)
        Me.relationWN_NounWN_ProperNoun_Place = New Global.System.Data.DataRelation("WN_NounWN_ProperNoun_Place", New Global.System.Data.DataColumn() {Me.tableWN_Noun.NounColumn}, New Global.System.Data.DataColumn() {Me.tableWN_ProperNoun_Place.NounColumn}, False)
        Me.Relations.Add(Me.relationWN_NounWN_ProperNoun_Place)
        Me.relationWNNounWNSynonym = New Global.System.Data.DataRelation("WNNounWNSynonym", New Global.System.Data.DataColumn() {Me.tableWN_Noun.NounColumn}, New Global.System.Data.DataColumn() {Me.tableWN_Synonym.NounColumn}, False)
        Me.Relations.Add(Me.relationWNNounWNSynonym)
        Me.relationWV_VerbWV_InTransitiveVerb = New Global.System.Data.DataRelation("WV_VerbWV_InTransitiveVerb", New Global.System.Data.DataColumn() {Me.tableWV_Verb.VerbColumn}, New Global.System.Data.DataColumn() {Me.tableWV_InTransitiveVerb.VerbColumn}, False)
        Me.Relations.Add(Me.relationWV_VerbWV_InTransitiveVerb)
        Me.relationWV_VerbWV_ParticipleVerb = New Global.System.Data.DataRelation("WV_VerbWV_ParticipleVerb", New Global.System.Data.DataColumn() {Me.tableWV_Verb.VerbColumn}, New Global.System.Data.DataColumn() {Me.tableWV_ParticipleVerb.VerbColumn}, False)
        Me.Relations.Add(Me.relationWV_VerbWV_ParticipleVerb)
        Me.relationWV_VerbWV_TransitiveVerb = New Global.System.Data.DataRelation("WV_VerbWV_TransitiveVerb", New Global.System.Data.DataColumn() {Me.tableWV_Verb.VerbColumn}, New Global.System.Data.DataColumn() {Me.tableWV_TransitiveVerb.VerbColumn}, False)
        Me.Relations.Add(Me.relationWV_VerbWV_TransitiveVerb)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_ANC_written_lemma() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_Lexicon_coca() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_Lexicon_glowbe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_Moby_Part_of_speech() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMoby_TagSet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_Penn_Part_of_speech() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePenn_TagSet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSentence_Examples() As Boolean
        Return false
    End Function
    
End Class
