Partial Public Class Parts_of_SpeechDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WN_Hypernym() As WN_HypernymDataTable
        Get
            Return Me.tableWN_Hypernym
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WN_Meronym() As WN_MeronymDataTable
        Get
            Return Me.tableWN_Meronym
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WN_Noun() As WN_NounDataTable
        Get
            Return Me.tableWN_Noun
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WN_NounPhrase() As WN_NounPhraseDataTable
        Get
            Return Me.tableWN_NounPhrase
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WN_ProNoun() As WN_ProNounDataTable
        Get
            Return Me.tableWN_ProNoun
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WN_ProperNoun_Names() As WN_ProperNoun_NamesDataTable
        Get
            Return Me.tableWN_ProperNoun_Names
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WN_ProperNoun_Place() As WN_ProperNoun_PlaceDataTable
        Get
            Return Me.tableWN_ProperNoun_Place
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WN_Synonym() As WN_SynonymDataTable
        Get
            Return Me.tableWN_Synonym
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WV_InTransitiveVerb() As WV_InTransitiveVerbDataTable
        Get
            Return Me.tableWV_InTransitiveVerb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WV_ParticipleVerb() As WV_ParticipleVerbDataTable
        Get
            Return Me.tableWV_ParticipleVerb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WV_TransitiveVerb() As WV_TransitiveVerbDataTable
        Get
            Return Me.tableWV_TransitiveVerb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WV_Verb() As WV_VerbDataTable
        Get
            Return Me.tableWV_Verb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Parts_of_SpeechDataSet = CType(MyBase.Clone,Parts_of_SpeechDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
