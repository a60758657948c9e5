Option Strict Off
Option Explicit On

Partial Public Class Parts_of_SpeechDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WG_SubjectWordsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word() As String
            Get
                Try 
                    Return CType(Me(Me.tableWG_SubjectWords.WordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word' in table 'WG_SubjectWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWG_SubjectWords.WordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubjectGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableWG_SubjectWords.SubjectGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubjectGroup' in table 'WG_SubjectWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWG_SubjectWords.SubjectGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WG_SubjectGroupsRow() As WG_SubjectGroupsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("WG_GroupedWordsWG_WordSubjectGroup")),WG_SubjectGroupsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("WG_GroupedWordsWG_WordSubjectGroup"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWordNull() As Boolean
            Return Me.IsNull(Me.tableWG_SubjectWords.WordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWordNull()
            Me(Me.tableWG_SubjectWords.WordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubjectGroupNull() As Boolean
            Return Me.IsNull(Me.tableWG_SubjectWords.SubjectGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubjectGroupNull()
            Me(Me.tableWG_SubjectWords.SubjectGroupColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WN_AntonymRow
        Inherits Global.System.Data.DataRow
        
        Private tableWN_Antonym As WN_AntonymDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWN_Antonym = CType(Me.Table,WN_AntonymDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noun() As String
            Get
                Try 
                    Return CType(Me(Me.tableWN_Antonym.NounColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Noun' in table 'WN_Antonym' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWN_Antonym.NounColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Antonym() As String
            Get
                Try 
                    Return CType(Me(Me.tableWN_Antonym.AntonymColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Antonym' in table 'WN_Antonym' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWN_Antonym.AntonymColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WN_NounRow() As WN_NounRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("WN_NounWN_Antonym")),WN_NounRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("WN_NounWN_Antonym"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNounNull() As Boolean
            Return Me.IsNull(Me.tableWN_Antonym.NounColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNounNull()
            Me(Me.tableWN_Antonym.NounColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAntonymNull() As Boolean
            Return Me.IsNull(Me.tableWN_Antonym.AntonymColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAntonymNull()
            Me(Me.tableWN_Antonym.AntonymColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WN_HolonymRow
        Inherits Global.System.Data.DataRow
        
        Private tableWN_Holonym As WN_HolonymDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWN_Holonym = CType(Me.Table,WN_HolonymDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noun() As String
            Get
                Try 
                    Return CType(Me(Me.tableWN_Holonym.NounColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Noun' in table 'WN_Holonym' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWN_Holonym.NounColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Holonym() As String
            Get
                Try 
                    Return CType(Me(Me.tableWN_Holonym.HolonymColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Holonym' in table 'WN_Holonym' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWN_Holonym.HolonymColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WN_NounRow() As WN_NounRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("WN_NounWN_Holonym")),WN_NounRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("WN_NounWN_Holonym"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNounNull() As Boolean
            Return Me.IsNull(Me.tableWN_Holonym.NounColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNounNull()
            Me(Me.tableWN_Holonym.NounColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHolonymNull() As Boolean
            Return Me.IsNull(Me.tableWN_Holonym.HolonymColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHolonymNull()
            Me(Me.tableWN_Holonym.HolonymColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WN_HypernymRow
        Inherits Global.System.Data.DataRow
        
        Private tableWN_Hypernym As WN_HypernymDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWN_Hypernym = CType(Me.Table,WN_HypernymDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noun() As String
            Get
                Try 
                    Return CType(Me(Me.tableWN_Hypernym.NounColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Noun' in table 'WN_Hypernym' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWN_Hypernym.NounColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hypernym() As String
            Get
                Try 
                    Return CType(Me(Me.tableWN_Hypernym.HypernymColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hypernym' in table 'WN_Hypernym' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWN_Hypernym.HypernymColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WN_NounRow() As WN_NounRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("WNNounWNHypernym")),WN_NounRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("WNNounWNHypernym"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNounNull() As Boolean
            Return Me.IsNull(Me.tableWN_Hypernym.NounColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNounNull()
            Me(Me.tableWN_Hypernym.NounColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHypernymNull() As Boolean
            Return Me.IsNull(Me.tableWN_Hypernym.HypernymColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHypernymNull()
            Me(Me.tableWN_Hypernym.HypernymColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WN_MeronymRow
        Inherits Global.System.Data.DataRow
        
        Private tableWN_Meronym As WN_MeronymDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWN_Meronym = CType(Me.Table,WN_MeronymDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noun() As String
            Get
                Try 
                    Return CType(Me(Me.tableWN_Meronym.NounColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Noun' in table 'WN_Meronym' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWN_Meronym.NounColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Meronym() As String
            Get
                Try 
                    Return CType(Me(Me.tableWN_Meronym.MeronymColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Meronym' in table 'WN_Meronym' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWN_Meronym.MeronymColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WN_NounRow() As WN_NounRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("WNNounWNMeronym")),WN_NounRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("WNNounWNMeronym"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNounNull() As Boolean
            Return Me.IsNull(Me.tableWN_Meronym.NounColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNounNull()
            Me(Me.tableWN_Meronym.NounColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMeronymNull() As Boolean
            Return Me.IsNull(Me.tableWN_Meronym.MeronymColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMeronymNull()
            Me(Me.tableWN_Meronym.MeronymColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WN_NounRow
        Inherits Global.System.Data.DataRow
        
        Private tableWN_Noun As WN_NounDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWN_Noun = CType(Me.Table,WN_NounDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noun() As String
            Get
                Try 
                    Return CType(Me(Me.tableWN_Noun.NounColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Noun' in table 'WN_Noun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWN_Noun.NounColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNounNull() As Boolean
            Return Me.IsNull(Me.tableWN_Noun.NounColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNounNull()
            Me(Me.tableWN_Noun.NounColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetWN_AntonymRows() As WN_AntonymRow()
            If (Me.Table.ChildRelations("WN_NounWN_Antonym") Is Nothing) Then
                Return New WN_AntonymRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("WN_NounWN_Antonym")),WN_AntonymRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetWN_HolonymRows() As WN_HolonymRow()
            If (Me.Table.ChildRelations("WN_NounWN_Holonym") Is Nothing) Then
                Return New WN_HolonymRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("WN_NounWN_Holonym")),WN_HolonymRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetWN_HypernymRows() As WN_HypernymRow()
            If (Me.Table.ChildRelations("WNNounWNHypernym") Is Nothing) Then
                Return New WN_HypernymRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("WNNounWNHypernym")),WN_HypernymRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetWN_MeronymRows() As WN_MeronymRow()
            If (Me.Table.ChildRelations("WNNounWNMeronym") Is Nothing) Then
                Return New WN_MeronymRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("WNNounWNMeronym")),WN_MeronymRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetWN_NounPhraseRows() As WN_NounPhraseRow()
            If (Me.Table.ChildRelations("WN_NounWN_NounPhrase") Is Nothing) Then
                Return New WN_NounPhraseRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("WN_NounWN_NounPhrase")),WN_NounPhraseRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetWN_ProNounRows() As WN_ProNounRow()
            If (Me.Table.ChildRelations("WN_NounW_ProNoun") Is Nothing) Then
                Return New WN_ProNounRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("WN_NounW_ProNoun")),WN_ProNounRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetWN_ProperNoun_NamesRows() As WN_ProperNoun_NamesRow()
            If (Me.Table.ChildRelations("WN_NounWN_ProperNoun_Names") Is Nothing) Then
                Return New WN_ProperNoun_NamesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("WN_NounWN_ProperNoun_Names")),WN_ProperNoun_NamesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetWN_ProperNoun_PlaceRows() As WN_ProperNoun_PlaceRow()
            If (Me.Table.ChildRelations("WN_NounWN_ProperNoun_Place") Is Nothing) Then
                Return New WN_ProperNoun_PlaceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("WN_NounWN_ProperNoun_Place")),WN_ProperNoun_PlaceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetWN_SynonymRows() As WN_SynonymRow()
            If (Me.Table.ChildRelations("WNNounWNSynonym") Is Nothing) Then
                Return New WN_SynonymRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("WNNounWNSynonym")),WN_SynonymRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class WN_NounPhraseRow
        Inherits Global.System.Data.DataRow
        
        Private tableWN_NounPhrase As WN_NounPhraseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWN_NounPhrase = CType(Me.Table,WN_NounPhraseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noun() As String
            Get
                Try 
                    Return CType(Me(Me.tableWN_NounPhrase.NounColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Noun' in table 'WN_NounPhrase' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWN_NounPhrase.NounColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
