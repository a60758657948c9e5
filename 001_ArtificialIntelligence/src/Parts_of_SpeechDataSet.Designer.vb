'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Parts_of_SpeechDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Parts_of_SpeechDataSet
    Inherits Global.System.Data.DataSet
    
    Private _tableANC_written_lemma As _ANC_written_lemmaDataTable
    
    Private _tableLexicon_coca As _Lexicon_cocaDataTable
    
    Private _tableLexicon_glowbe As _Lexicon_glowbeDataTable
    
    Private _tableMoby_Part_of_speech As _Moby_Part_of_speechDataTable
    
    Private tableMoby_TagSet As Moby_TagSetDataTable
    
    Private _tablePenn_Part_of_speech As _Penn_Part_of_speechDataTable
    
    Private tablePenn_TagSet As Penn_TagSetDataTable
    
    Private tableSentence_Examples As Sentence_ExamplesDataTable
    
    Private tableSentenceGrammar As SentenceGrammarDataTable
    
    Private tableSentiment As SentimentDataTable
    
    Private tableW_Adjective As W_AdjectiveDataTable
    
    Private tableW_Adverb As W_AdverbDataTable
    
    Private tableW_Conjunction As W_ConjunctionDataTable
    
    Private tableW_Definite_Article As W_Definite_ArticleDataTable
    
    Private tableW_Homophones As W_HomophonesDataTable
    
    Private tableW_Interjection As W_InterjectionDataTable
    
    Private tableWG_EventGroups As WG_EventGroupsDataTable
    
    Private tableWG_EventWords As WG_EventWordsDataTable
    
    Private tableWG_ObjectGroups As WG_ObjectGroupsDataTable
    
    Private tableWG_ObjectWords As WG_ObjectWordsDataTable
    
    Private tableWG_SubjectGroups As WG_SubjectGroupsDataTable
    
    Private tableWG_SubjectWords As WG_SubjectWordsDataTable
    
    Private tableWN_Antonym As WN_AntonymDataTable
    
    Private tableWN_Holonym As WN_HolonymDataTable
    
    Private tableWN_Hypernym As WN_HypernymDataTable
    
    Private tableWN_Meronym As WN_MeronymDataTable
    
    Private tableWN_Noun As WN_NounDataTable
    
    Private tableWN_NounPhrase As WN_NounPhraseDataTable
    
    Private tableWN_ProNoun As WN_ProNounDataTable
    
    Private tableWN_ProperNoun_Names As WN_ProperNoun_NamesDataTable
    
    Private tableWN_ProperNoun_Place As WN_ProperNoun_PlaceDataTable
    
    Private tableWN_Synonym As WN_SynonymDataTable
    
    Private tableWV_InTransitiveVerb As WV_InTransitiveVerbDataTable
    
    Private tableWV_ParticipleVerb As WV_ParticipleVerbDataTable
    
    Private tableWV_TransitiveVerb As WV_TransitiveVerbDataTable
    
    Private tableWV_Verb As WV_VerbDataTable
    
    Private _relationANC_written_lemmaPenn_TagSet As Global.System.Data.DataRelation
    
    Private _relationLexicon_cocaPenn_TagSet As Global.System.Data.DataRelation
    
    Private _relationPOSPart_of_speech As Global.System.Data.DataRelation
    
    Private _relationPenn_Part_of_speechPenn_TagSet As Global.System.Data.DataRelation
    
    Private relationSentence_ExamplesSentenceGrammar As Global.System.Data.DataRelation
    
    Private relationWG_EventWordsWG_EventGroups As Global.System.Data.DataRelation
    
    Private relationWG_ObjectGroupsWG_ObjectWords As Global.System.Data.DataRelation
    
    Private relationWG_GroupedWordsWG_WordSubjectGroup As Global.System.Data.DataRelation
    
    Private relationWN_NounWN_Antonym As Global.System.Data.DataRelation
    
    Private relationWN_NounWN_Holonym As Global.System.Data.DataRelation
    
    Private relationWNNounWNHypernym As Global.System.Data.DataRelation
    
    Private relationWNNounWNMeronym As Global.System.Data.DataRelation
    
    Private relationWN_NounWN_NounPhrase As Global.System.Data.DataRelation
    
    Private relationWN_NounW_ProNoun As Global.System.Data.DataRelation
    
    Private relationWN_NounWN_ProperNoun_Names As Global.System.Data.DataRelation
    
    Private relationWN_NounWN_ProperNoun_Place As Global.System.Data.DataRelation
    
    Private relationWNNounWNSynonym As Global.System.Data.DataRelation
    
    Private relationWV_VerbWV_InTransitiveVerb As Global.System.Data.DataRelation
    
    Private relationWV_VerbWV_ParticipleVerb As Global.System.Data.DataRelation
    
    Private relationWV_VerbWV_TransitiveVerb As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ANC-written-lemma")) Is Nothing) Then
                MyBase.Tables.Add(New _ANC_written_lemmaDataTable(ds.Tables("ANC-written-lemma")))
            End If
            If (Not (ds.Tables("Lexicon-coca")) Is Nothing) Then
                MyBase.Tables.Add(New _Lexicon_cocaDataTable(ds.Tables("Lexicon-coca")))
            End If
            If (Not (ds.Tables("Lexicon-glowbe")) Is Nothing) Then
                MyBase.Tables.Add(New _Lexicon_glowbeDataTable(ds.Tables("Lexicon-glowbe")))
            End If
            If (Not (ds.Tables("Moby_Part-of-speech")) Is Nothing) Then
                MyBase.Tables.Add(New _Moby_Part_of_speechDataTable(ds.Tables("Moby_Part-of-speech")))
            End If
            If (Not (ds.Tables("Moby_TagSet")) Is Nothing) Then
                MyBase.Tables.Add(New Moby_TagSetDataTable(ds.Tables("Moby_TagSet")))
            End If
            If (Not (ds.Tables("Penn_Part-of-speech")) Is Nothing) Then
                MyBase.Tables.Add(New _Penn_Part_of_speechDataTable(ds.Tables("Penn_Part-of-speech")))
            End If
            If (Not (ds.Tables("Penn_TagSet")) Is Nothing) Then
                MyBase.Tables.Add(New Penn_TagSetDataTable(ds.Tables("Penn_TagSet")))
            End If
            If (Not (ds.Tables("Sentence Examples")) Is Nothing) Then
                MyBase.Tables.Add(New Sentence_ExamplesDataTable(ds.Tables("Sentence Examples")))
            End If
            If (Not (ds.Tables("SentenceGrammar")) Is Nothing) Then
                MyBase.Tables.Add(New SentenceGrammarDataTable(ds.Tables("SentenceGrammar")))
            End If
            If (Not (ds.Tables("Sentiment")) Is Nothing) Then
                MyBase.Tables.Add(New SentimentDataTable(ds.Tables("Sentiment")))
            End If
            If (Not (ds.Tables("W_Adjective")) Is Nothing) Then
                MyBase.Tables.Add(New W_AdjectiveDataTable(ds.Tables("W_Adjective")))
            End If
            If (Not (ds.Tables("W_Adverb")) Is Nothing) Then
                MyBase.Tables.Add(New W_AdverbDataTable(ds.Tables("W_Adverb")))
            End If
            If (Not (ds.Tables("W_Conjunction")) Is Nothing) Then
                MyBase.Tables.Add(New W_ConjunctionDataTable(ds.Tables("W_Conjunction")))
            End If
            If (Not (ds.Tables("W_Definite Article")) Is Nothing) Then
                MyBase.Tables.Add(New W_Definite_ArticleDataTable(ds.Tables("W_Definite Article")))
            End If
            If (Not (ds.Tables("W_Homophones")) Is Nothing) Then
                MyBase.Tables.Add(New W_HomophonesDataTable(ds.Tables("W_Homophones")))
            End If
            If (Not (ds.Tables("W_Interjection")) Is Nothing) Then
                MyBase.Tables.Add(New W_InterjectionDataTable(ds.Tables("W_Interjection")))
            End If
            If (Not (ds.Tables("WG_EventGroups")) Is Nothing) Then
                MyBase.Tables.Add(New WG_EventGroupsDataTable(ds.Tables("WG_EventGroups")))
            End If
            If (Not (ds.Tables("WG_EventWords")) Is Nothing) Then
                MyBase.Tables.Add(New WG_EventWordsDataTable(ds.Tables("WG_EventWords")))
            End If
            If (Not (ds.Tables("WG_ObjectGroups")) Is Nothing) Then
                MyBase.Tables.Add(New WG_ObjectGroupsDataTable(ds.Tables("WG_ObjectGroups")))
            End If
            If (Not (ds.Tables("WG_ObjectWords")) Is Nothing) Then
                MyBase.Tables.Add(New WG_ObjectWordsDataTable(ds.Tables("WG_ObjectWords")))
            End If
            If (Not (ds.Tables("WG_SubjectGroups")) Is Nothing) Then
                MyBase.Tables.Add(New WG_SubjectGroupsDataTable(ds.Tables("WG_SubjectGroups")))
            End If
            If (Not (ds.Tables("WG_SubjectWords")) Is Nothing) Then
                MyBase.Tables.Add(New WG_SubjectWordsDataTable(ds.Tables("WG_SubjectWords")))
            End If
            If (Not (ds.Tables("WN_Antonym")) Is Nothing) Then
                MyBase.Tables.Add(New WN_AntonymDataTable(ds.Tables("WN_Antonym")))
            End If
            If (Not (ds.Tables("WN_Holonym")) Is Nothing) Then
                MyBase.Tables.Add(New WN_HolonymDataTable(ds.Tables("WN_Holonym")))
            End If
            If (Not (ds.Tables("WN_Hypernym")) Is Nothing) Then
                MyBase.Tables.Add(New WN_HypernymDataTable(ds.Tables("WN_Hypernym")))
            End If
            If (Not (ds.Tables("WN_Meronym")) Is Nothing) Then
                MyBase.Tables.Add(New WN_MeronymDataTable(ds.Tables("WN_Meronym")))
            End If
            If (Not (ds.Tables("WN_Noun")) Is Nothing) Then
                MyBase.Tables.Add(New WN_NounDataTable(ds.Tables("WN_Noun")))
            End If
            If (Not (ds.Tables("WN_NounPhrase")) Is Nothing) Then
                MyBase.Tables.Add(New WN_NounPhraseDataTable(ds.Tables("WN_NounPhrase")))
            End If
            If (Not (ds.Tables("WN_ProNoun")) Is Nothing) Then
                MyBase.Tables.Add(New WN_ProNounDataTable(ds.Tables("WN_ProNoun")))
            End If
            If (Not (ds.Tables("WN_ProperNoun_Names")) Is Nothing) Then
                MyBase.Tables.Add(New WN_ProperNoun_NamesDataTable(ds.Tables("WN_ProperNoun_Names")))
            End If
            If (Not (ds.Tables("WN_ProperNoun_Place")) Is Nothing) Then
                MyBase.Tables.Add(New WN_ProperNoun_PlaceDataTable(ds.Tables("WN_ProperNoun_Place")))
            End If
            If (Not (ds.Tables("WN_Synonym")) Is Nothing) Then
                MyBase.Tables.Add(New WN_SynonymDataTable(ds.Tables("WN_Synonym")))
            End If
            If (Not (ds.Tables("WV_InTransitiveVerb")) Is Nothing) Then
                MyBase.Tables.Add(New WV_InTransitiveVerbDataTable(ds.Tables("WV_InTransitiveVerb")))
            End If
            If (Not (ds.Tables("WV_ParticipleVerb")) Is Nothing) Then
                MyBase.Tables.Add(New WV_ParticipleVerbDataTable(ds.Tables("WV_ParticipleVerb")))
            End If
            If (Not (ds.Tables("WV_TransitiveVerb")) Is Nothing) Then
                MyBase.Tables.Add(New WV_TransitiveVerbDataTable(ds.Tables("WV_TransitiveVerb")))
            End If
            If (Not (ds.Tables("WV_Verb")) Is Nothing) Then
                MyBase.Tables.Add(New WV_VerbDataTable(ds.Tables("WV_Verb")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _ANC_written_lemma As _ANC_written_lemmaDataTable
        Get
            Return Me._tableANC_written_lemma
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Lexicon_coca As _Lexicon_cocaDataTable
        Get
            Return Me._tableLexicon_coca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Lexicon_glowbe As _Lexicon_glowbeDataTable
        Get
            Return Me._tableLexicon_glowbe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Moby_Part_of_speech As _Moby_Part_of_speechDataTable
        Get
            Return Me._tableMoby_Part_of_speech
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Moby_TagSet As Moby_TagSetDataTable
        Get
            Return Me.tableMoby_TagSet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Penn_Part_of_speech As _Penn_Part_of_speechDataTable
        Get
            Return Me._tablePenn_Part_of_speech
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Penn_TagSet As Penn_TagSetDataTable
        Get
            Return Me.tablePenn_TagSet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sentence_Examples As Sentence_ExamplesDataTable
        Get
            Return Me.tableSentence_Examples
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SentenceGrammar As SentenceGrammarDataTable
        Get
            Return Me.tableSentenceGrammar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sentiment As SentimentDataTable
        Get
            Return Me.tableSentiment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property W_Adjective As W_AdjectiveDataTable
        Get
            Return Me.tableW_Adjective
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property W_Adverb As W_AdverbDataTable
        Get
            Return Me.tableW_Adverb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property W_Conjunction As W_ConjunctionDataTable
        Get
            Return Me.tableW_Conjunction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property W_Definite_Article As W_Definite_ArticleDataTable
        Get
            Return Me.tableW_Definite_Article
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property W_Homophones As W_HomophonesDataTable
        Get
            Return Me.tableW_Homophones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property W_Interjection As W_InterjectionDataTable
        Get
            Return Me.tableW_Interjection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WG_EventGroups As WG_EventGroupsDataTable
        Get
            Return Me.tableWG_EventGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WG_EventWords As WG_EventWordsDataTable
        Get
            Return Me.tableWG_EventWords
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WG_ObjectGroups As WG_ObjectGroupsDataTable
        Get
            Return Me.tableWG_ObjectGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WG_ObjectWords As WG_ObjectWordsDataTable
        Get
            Return Me.tableWG_ObjectWords
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WG_SubjectGroups As WG_SubjectGroupsDataTable
        Get
            Return Me.tableWG_SubjectGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WG_SubjectWords As WG_SubjectWordsDataTable
        Get
            Return Me.tableWG_SubjectWords
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WN_Antonym As WN_AntonymDataTable
        Get
            Return Me.tableWN_Antonym
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WN_Holonym As WN_HolonymDataTable
        Get
            Return Me.tableWN_Holonym
        End Get
    End Property
    
End Class
