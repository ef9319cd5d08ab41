'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet4"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class DataSet4
    Inherits Global.System.Data.DataSet
    
    Private tableTableau As TableauDataTable
    
    Private tableTempo As TempoDataTable
    
    Private tableInterf As InterfDataTable
    
    Private tableBouton As BoutonDataTable
    
    Private tableVoyant As VoyantDataTable
    
    Private tableFonctionL As FonctionLDataTable
    
    Private tableAfficheur As AfficheurDataTable
    
    Private tableComparA As ComparADataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("Tableau")) Is Nothing) Then
                MyBase.Tables.Add(New TableauDataTable(ds.Tables("Tableau")))
            End If
            If (Not (ds.Tables("Tempo")) Is Nothing) Then
                MyBase.Tables.Add(New TempoDataTable(ds.Tables("Tempo")))
            End If
            If (Not (ds.Tables("Interf")) Is Nothing) Then
                MyBase.Tables.Add(New InterfDataTable(ds.Tables("Interf")))
            End If
            If (Not (ds.Tables("Bouton")) Is Nothing) Then
                MyBase.Tables.Add(New BoutonDataTable(ds.Tables("Bouton")))
            End If
            If (Not (ds.Tables("Voyant")) Is Nothing) Then
                MyBase.Tables.Add(New VoyantDataTable(ds.Tables("Voyant")))
            End If
            If (Not (ds.Tables("FonctionL")) Is Nothing) Then
                MyBase.Tables.Add(New FonctionLDataTable(ds.Tables("FonctionL")))
            End If
            If (Not (ds.Tables("Afficheur")) Is Nothing) Then
                MyBase.Tables.Add(New AfficheurDataTable(ds.Tables("Afficheur")))
            End If
            If (Not (ds.Tables("ComparA")) Is Nothing) Then
                MyBase.Tables.Add(New ComparADataTable(ds.Tables("ComparA")))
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
    
    Public ReadOnly Property Tableau() As TableauDataTable
        Get
            Return Me.tableTableau
        End Get
    End Property
    
    Public ReadOnly Property Tempo() As TempoDataTable
        Get
            Return Me.tableTempo
        End Get
    End Property
    
    Public ReadOnly Property Interf() As InterfDataTable
        Get
            Return Me.tableInterf
        End Get
    End Property
    
    Public ReadOnly Property Bouton() As BoutonDataTable
        Get
            Return Me.tableBouton
        End Get
    End Property
    
    Public ReadOnly Property Voyant() As VoyantDataTable
        Get
            Return Me.tableVoyant
        End Get
    End Property
    
    Public ReadOnly Property FonctionL() As FonctionLDataTable
        Get
            Return Me.tableFonctionL
        End Get
    End Property
    
    Public ReadOnly Property Afficheur() As AfficheurDataTable
        Get
            Return Me.tableAfficheur
        End Get
    End Property
    
    Public ReadOnly Property ComparA() As ComparADataTable
        Get
            Return Me.tableComparA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet4 = CType(MyBase.Clone,DataSet4)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Tableau")) Is Nothing) Then
                MyBase.Tables.Add(New TableauDataTable(ds.Tables("Tableau")))
            End If
            If (Not (ds.Tables("Tempo")) Is Nothing) Then
                MyBase.Tables.Add(New TempoDataTable(ds.Tables("Tempo")))
            End If
            If (Not (ds.Tables("Interf")) Is Nothing) Then
                MyBase.Tables.Add(New InterfDataTable(ds.Tables("Interf")))
            End If
            If (Not (ds.Tables("Bouton")) Is Nothing) Then
                MyBase.Tables.Add(New BoutonDataTable(ds.Tables("Bouton")))
            End If
            If (Not (ds.Tables("Voyant")) Is Nothing) Then
                MyBase.Tables.Add(New VoyantDataTable(ds.Tables("Voyant")))
            End If
            If (Not (ds.Tables("FonctionL")) Is Nothing) Then
                MyBase.Tables.Add(New FonctionLDataTable(ds.Tables("FonctionL")))
            End If
            If (Not (ds.Tables("Afficheur")) Is Nothing) Then
                MyBase.Tables.Add(New AfficheurDataTable(ds.Tables("Afficheur")))
            End If
            If (Not (ds.Tables("ComparA")) Is Nothing) Then
                MyBase.Tables.Add(New ComparADataTable(ds.Tables("ComparA")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTableau = CType(MyBase.Tables("Tableau"),TableauDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTableau) Is Nothing) Then
                Me.tableTableau.InitVars
            End If
        End If
        Me.tableTempo = CType(MyBase.Tables("Tempo"),TempoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTempo) Is Nothing) Then
                Me.tableTempo.InitVars
            End If
        End If
        Me.tableInterf = CType(MyBase.Tables("Interf"),InterfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInterf) Is Nothing) Then
                Me.tableInterf.InitVars
            End If
        End If
        Me.tableBouton = CType(MyBase.Tables("Bouton"),BoutonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBouton) Is Nothing) Then
                Me.tableBouton.InitVars
            End If
        End If
        Me.tableVoyant = CType(MyBase.Tables("Voyant"),VoyantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVoyant) Is Nothing) Then
                Me.tableVoyant.InitVars
            End If
        End If
        Me.tableFonctionL = CType(MyBase.Tables("FonctionL"),FonctionLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFonctionL) Is Nothing) Then
                Me.tableFonctionL.InitVars
            End If
        End If
        Me.tableAfficheur = CType(MyBase.Tables("Afficheur"),AfficheurDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAfficheur) Is Nothing) Then
                Me.tableAfficheur.InitVars
            End If
        End If
        Me.tableComparA = CType(MyBase.Tables("ComparA"),ComparADataTable)
        If (initTable = true) Then
            If (Not (Me.tableComparA) Is Nothing) Then
                Me.tableComparA.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet4"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet4.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTableau = New TableauDataTable()
        MyBase.Tables.Add(Me.tableTableau)
        Me.tableTempo = New TempoDataTable()
        MyBase.Tables.Add(Me.tableTempo)
        Me.tableInterf = New InterfDataTable()
        MyBase.Tables.Add(Me.tableInterf)
        Me.tableBouton = New BoutonDataTable()
        MyBase.Tables.Add(Me.tableBouton)
        Me.tableVoyant = New VoyantDataTable()
        MyBase.Tables.Add(Me.tableVoyant)
        Me.tableFonctionL = New FonctionLDataTable()
        MyBase.Tables.Add(Me.tableFonctionL)
        Me.tableAfficheur = New AfficheurDataTable()
        MyBase.Tables.Add(Me.tableAfficheur)
        Me.tableComparA = New ComparADataTable()
        MyBase.Tables.Add(Me.tableComparA)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTableau() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTempo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInterf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBouton() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVoyant() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFonctionL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAfficheur() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeComparA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet4 = New DataSet4()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub TableauRowChangeEventHandler(ByVal sender As Object, ByVal e As TableauRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub TempoRowChangeEventHandler(ByVal sender As Object, ByVal e As TempoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub InterfRowChangeEventHandler(ByVal sender As Object, ByVal e As InterfRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub BoutonRowChangeEventHandler(ByVal sender As Object, ByVal e As BoutonRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub VoyantRowChangeEventHandler(ByVal sender As Object, ByVal e As VoyantRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub FonctionLRowChangeEventHandler(ByVal sender As Object, ByVal e As FonctionLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub AfficheurRowChangeEventHandler(ByVal sender As Object, ByVal e As AfficheurRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub ComparARowChangeEventHandler(ByVal sender As Object, ByVal e As ComparARowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TableauDataTable
        Inherits Global.System.Data.TypedTableBase(Of TableauRow)
        
        Private columnId_Tableau As Global.System.Data.DataColumn
        
        Private columnId_Element As Global.System.Data.DataColumn
        
        Private columnNom_Parametre As Global.System.Data.DataColumn
        
        Private columnLib_Parametre As Global.System.Data.DataColumn
        
        Private columnPos_X As Global.System.Data.DataColumn
        
        Private columnPos_Y As Global.System.Data.DataColumn
        
        Private columnTaille_X As Global.System.Data.DataColumn
        
        Private columnTaille_Y As Global.System.Data.DataColumn
        
        Private columnTaille_Max As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tableau"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_TableauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Tableau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_ElementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Element
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nom_ParametreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom_Parametre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lib_ParametreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLib_Parametre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taille_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaille_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taille_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaille_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taille_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaille_Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Count() As Integer
            Return Me.Rows.Count
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TableauRow
            Get
                Return CType(Me.Rows(index),TableauRow)
            End Get
        End Property
        
        Public Event TableauRowChanging As TableauRowChangeEventHandler
        
        Public Event TableauRowChanged As TableauRowChangeEventHandler
        
        Public Event TableauRowDeleting As TableauRowChangeEventHandler
        
        Public Event TableauRowDeleted As TableauRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTableauRow(ByVal row As TableauRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTableauRow(ByVal Id_Tableau As String, ByVal Id_Element As String, ByVal Nom_Parametre As String, ByVal Lib_Parametre As String, ByVal Pos_X As String, ByVal Pos_Y As String, ByVal Taille_X As String, ByVal Taille_Y As String, ByVal Taille_Max As String) As TableauRow
            Dim rowTableauRow As TableauRow = CType(Me.NewRow,TableauRow)
            Dim columnValuesArray() As Object = New Object() {Id_Tableau, Id_Element, Nom_Parametre, Lib_Parametre, Pos_X, Pos_Y, Taille_X, Taille_Y, Taille_Max}
            rowTableauRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTableauRow)
            Return rowTableauRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById_Tableau(ByVal Id_Tableau As String) As TableauRow
            Return CType(Me.Rows.Find(New Object() {Id_Tableau}),TableauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TableauDataTable = CType(MyBase.Clone,TableauDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TableauDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId_Tableau = MyBase.Columns("Id_Tableau")
            Me.columnId_Element = MyBase.Columns("Id_Element")
            Me.columnNom_Parametre = MyBase.Columns("Nom_Parametre")
            Me.columnLib_Parametre = MyBase.Columns("Lib_Parametre")
            Me.columnPos_X = MyBase.Columns("Pos_X")
            Me.columnPos_Y = MyBase.Columns("Pos_Y")
            Me.columnTaille_X = MyBase.Columns("Taille_X")
            Me.columnTaille_Y = MyBase.Columns("Taille_Y")
            Me.columnTaille_Max = MyBase.Columns("Taille_Max")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId_Tableau = New Global.System.Data.DataColumn("Id_Tableau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Tableau)
            Me.columnId_Element = New Global.System.Data.DataColumn("Id_Element", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Element)
            Me.columnNom_Parametre = New Global.System.Data.DataColumn("Nom_Parametre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom_Parametre)
            Me.columnLib_Parametre = New Global.System.Data.DataColumn("Lib_Parametre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLib_Parametre)
            Me.columnPos_X = New Global.System.Data.DataColumn("Pos_X", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_X)
            Me.columnPos_Y = New Global.System.Data.DataColumn("Pos_Y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_Y)
            Me.columnTaille_X = New Global.System.Data.DataColumn("Taille_X", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaille_X)
            Me.columnTaille_Y = New Global.System.Data.DataColumn("Taille_Y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaille_Y)
            Me.columnTaille_Max = New Global.System.Data.DataColumn("Taille_Max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaille_Max)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Tableau}, true))
            Me.columnId_Tableau.AllowDBNull = false
            Me.columnId_Tableau.Unique = true
            Me.columnId_Element.Caption = "Nom_Parametre"
            Me.columnNom_Parametre.Caption = "Lib_Parametre"
            Me.columnLib_Parametre.Caption = "Libelle_Parametre"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTableauRow() As TableauRow
            Return CType(Me.NewRow,TableauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TableauRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TableauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TableauRowChanged(Me, New TableauRowChangeEvent(CType(e.Row,TableauRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TableauRowChanging(Me, New TableauRowChangeEvent(CType(e.Row,TableauRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TableauRowDeleted(Me, New TableauRowChangeEvent(CType(e.Row,TableauRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TableauRowDeleting(Me, New TableauRowChangeEvent(CType(e.Row,TableauRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTableauRow(ByVal row As TableauRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet4 = New DataSet4()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TableauDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TempoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TempoRow)
        
        Private columnId_Tableau As Global.System.Data.DataColumn
        
        Private columnId_Element As Global.System.Data.DataColumn
        
        Private columnnum_ordre As Global.System.Data.DataColumn
        
        Private columnTempo_Lib As Global.System.Data.DataColumn
        
        Private columnValeur_consigne As Global.System.Data.DataColumn
        
        Private columnPos_X As Global.System.Data.DataColumn
        
        Private columnPos_Y As Global.System.Data.DataColumn
        
        Private columnDemarre As Global.System.Data.DataColumn
        
        Private columnArret As Global.System.Data.DataColumn
        
        Private columnSortie_pendant As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tempo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_TableauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Tableau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_ElementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Element
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_ordreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_ordre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tempo_LibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempo_Lib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valeur_consigneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValeur_consigne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DemarreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDemarre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sortie_pendantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortie_pendant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Count() As Integer
            Return Me.Rows.Count
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TempoRow
            Get
                Return CType(Me.Rows(index),TempoRow)
            End Get
        End Property
        
        Public Event TempoRowChanging As TempoRowChangeEventHandler
        
        Public Event TempoRowChanged As TempoRowChangeEventHandler
        
        Public Event TempoRowDeleting As TempoRowChangeEventHandler
        
        Public Event TempoRowDeleted As TempoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTempoRow(ByVal row As TempoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTempoRow(ByVal Id_Tableau As String, ByVal Id_Element As String, ByVal num_ordre As String, ByVal Tempo_Lib As String, ByVal Valeur_consigne As String, ByVal Pos_X As String, ByVal Pos_Y As String, ByVal Demarre As String, ByVal Arret As String, ByVal Sortie_pendant As String) As TempoRow
            Dim rowTempoRow As TempoRow = CType(Me.NewRow,TempoRow)
            Dim columnValuesArray() As Object = New Object() {Id_Tableau, Id_Element, num_ordre, Tempo_Lib, Valeur_consigne, Pos_X, Pos_Y, Demarre, Arret, Sortie_pendant}
            rowTempoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTempoRow)
            Return rowTempoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById_TableauId_Element(ByVal Id_Tableau As String, ByVal Id_Element As String) As TempoRow
            Return CType(Me.Rows.Find(New Object() {Id_Tableau, Id_Element}),TempoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TempoDataTable = CType(MyBase.Clone,TempoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TempoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId_Tableau = MyBase.Columns("Id_Tableau")
            Me.columnId_Element = MyBase.Columns("Id_Element")
            Me.columnnum_ordre = MyBase.Columns("num_ordre")
            Me.columnTempo_Lib = MyBase.Columns("Tempo_Lib")
            Me.columnValeur_consigne = MyBase.Columns("Valeur_consigne")
            Me.columnPos_X = MyBase.Columns("Pos_X")
            Me.columnPos_Y = MyBase.Columns("Pos_Y")
            Me.columnDemarre = MyBase.Columns("Demarre")
            Me.columnArret = MyBase.Columns("Arret")
            Me.columnSortie_pendant = MyBase.Columns("Sortie_pendant")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId_Tableau = New Global.System.Data.DataColumn("Id_Tableau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Tableau)
            Me.columnId_Element = New Global.System.Data.DataColumn("Id_Element", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Element)
            Me.columnnum_ordre = New Global.System.Data.DataColumn("num_ordre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_ordre)
            Me.columnTempo_Lib = New Global.System.Data.DataColumn("Tempo_Lib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempo_Lib)
            Me.columnValeur_consigne = New Global.System.Data.DataColumn("Valeur_consigne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValeur_consigne)
            Me.columnPos_X = New Global.System.Data.DataColumn("Pos_X", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_X)
            Me.columnPos_Y = New Global.System.Data.DataColumn("Pos_Y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_Y)
            Me.columnDemarre = New Global.System.Data.DataColumn("Demarre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDemarre)
            Me.columnArret = New Global.System.Data.DataColumn("Arret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArret)
            Me.columnSortie_pendant = New Global.System.Data.DataColumn("Sortie_pendant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortie_pendant)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Tableau, Me.columnId_Element}, true))
            Me.columnId_Tableau.AllowDBNull = false
            Me.columnId_Element.AllowDBNull = false
            Me.columnTempo_Lib.DefaultValue = CType("",String)
            Me.columnDemarre.DefaultValue = CType("",String)
            Me.columnArret.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTempoRow() As TempoRow
            Return CType(Me.NewRow,TempoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TempoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TempoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TempoRowChanged(Me, New TempoRowChangeEvent(CType(e.Row,TempoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TempoRowChanging(Me, New TempoRowChangeEvent(CType(e.Row,TempoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TempoRowDeleted(Me, New TempoRowChangeEvent(CType(e.Row,TempoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TempoRowDeleting(Me, New TempoRowChangeEvent(CType(e.Row,TempoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTempoRow(ByVal row As TempoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet4 = New DataSet4()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TempoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class InterfDataTable
        Inherits Global.System.Data.TypedTableBase(Of InterfRow)
        
        Private columnId_Tableau As Global.System.Data.DataColumn
        
        Private columnId_Element As Global.System.Data.DataColumn
        
        Private columnnum_ordre As Global.System.Data.DataColumn
        
        Private columnnum_serie As Global.System.Data.DataColumn
        
        Private columnLibelle As Global.System.Data.DataColumn
        
        Private columnPos_X As Global.System.Data.DataColumn
        
        Private columnPos_Y As Global.System.Data.DataColumn
        
        Private columnSL0 As Global.System.Data.DataColumn
        
        Private columnSL1 As Global.System.Data.DataColumn
        
        Private columnSL2 As Global.System.Data.DataColumn
        
        Private columnSL3 As Global.System.Data.DataColumn
        
        Private columnSL4 As Global.System.Data.DataColumn
        
        Private columnSL5 As Global.System.Data.DataColumn
        
        Private columnSL6 As Global.System.Data.DataColumn
        
        Private columnSL7 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Interf"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_TableauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Tableau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_ElementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Element
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_ordreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_ordre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_serieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_serie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LibelleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibelle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SL0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSL0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSL3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSL4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SL5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSL5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SL6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSL6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SL7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSL7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Count() As Integer
            Return Me.Rows.Count
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As InterfRow
            Get
                Return CType(Me.Rows(index),InterfRow)
            End Get
        End Property
        
        Public Event InterfRowChanging As InterfRowChangeEventHandler
        
        Public Event InterfRowChanged As InterfRowChangeEventHandler
        
        Public Event InterfRowDeleting As InterfRowChangeEventHandler
        
        Public Event InterfRowDeleted As InterfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddInterfRow(ByVal row As InterfRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddInterfRow(ByVal Id_Tableau As String, ByVal Id_Element As String, ByVal num_ordre As String, ByVal num_serie As String, ByVal Libelle As String, ByVal Pos_X As String, ByVal Pos_Y As String, ByVal SL0 As String, ByVal SL1 As String, ByVal SL2 As String, ByVal SL3 As String, ByVal SL4 As String, ByVal SL5 As String, ByVal SL6 As String, ByVal SL7 As String) As InterfRow
            Dim rowInterfRow As InterfRow = CType(Me.NewRow,InterfRow)
            Dim columnValuesArray() As Object = New Object() {Id_Tableau, Id_Element, num_ordre, num_serie, Libelle, Pos_X, Pos_Y, SL0, SL1, SL2, SL3, SL4, SL5, SL6, SL7}
            rowInterfRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInterfRow)
            Return rowInterfRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById_TableauId_Element(ByVal Id_Tableau As String, ByVal Id_Element As String) As InterfRow
            Return CType(Me.Rows.Find(New Object() {Id_Tableau, Id_Element}),InterfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InterfDataTable = CType(MyBase.Clone,InterfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InterfDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId_Tableau = MyBase.Columns("Id_Tableau")
            Me.columnId_Element = MyBase.Columns("Id_Element")
            Me.columnnum_ordre = MyBase.Columns("num_ordre")
            Me.columnnum_serie = MyBase.Columns("num_serie")
            Me.columnLibelle = MyBase.Columns("Libelle")
            Me.columnPos_X = MyBase.Columns("Pos_X")
            Me.columnPos_Y = MyBase.Columns("Pos_Y")
            Me.columnSL0 = MyBase.Columns("SL0")
            Me.columnSL1 = MyBase.Columns("SL1")
            Me.columnSL2 = MyBase.Columns("SL2")
            Me.columnSL3 = MyBase.Columns("SL3")
            Me.columnSL4 = MyBase.Columns("SL4")
            Me.columnSL5 = MyBase.Columns("SL5")
            Me.columnSL6 = MyBase.Columns("SL6")
            Me.columnSL7 = MyBase.Columns("SL7")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId_Tableau = New Global.System.Data.DataColumn("Id_Tableau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Tableau)
            Me.columnId_Element = New Global.System.Data.DataColumn("Id_Element", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Element)
            Me.columnnum_ordre = New Global.System.Data.DataColumn("num_ordre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_ordre)
            Me.columnnum_serie = New Global.System.Data.DataColumn("num_serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_serie)
            Me.columnLibelle = New Global.System.Data.DataColumn("Libelle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibelle)
            Me.columnPos_X = New Global.System.Data.DataColumn("Pos_X", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_X)
            Me.columnPos_Y = New Global.System.Data.DataColumn("Pos_Y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_Y)
            Me.columnSL0 = New Global.System.Data.DataColumn("SL0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL0)
            Me.columnSL1 = New Global.System.Data.DataColumn("SL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL1)
            Me.columnSL2 = New Global.System.Data.DataColumn("SL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL2)
            Me.columnSL3 = New Global.System.Data.DataColumn("SL3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL3)
            Me.columnSL4 = New Global.System.Data.DataColumn("SL4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL4)
            Me.columnSL5 = New Global.System.Data.DataColumn("SL5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL5)
            Me.columnSL6 = New Global.System.Data.DataColumn("SL6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL6)
            Me.columnSL7 = New Global.System.Data.DataColumn("SL7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL7)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Tableau, Me.columnId_Element}, true))
            Me.columnId_Tableau.AllowDBNull = false
            Me.columnId_Element.AllowDBNull = false
            Me.columnnum_serie.Caption = "Valeur_consigne"
            Me.columnSL0.DefaultValue = CType("",String)
            Me.columnSL1.DefaultValue = CType("",String)
            Me.columnSL2.DefaultValue = CType("",String)
            Me.columnSL3.DefaultValue = CType("",String)
            Me.columnSL4.DefaultValue = CType("",String)
            Me.columnSL5.DefaultValue = CType("",String)
            Me.columnSL6.DefaultValue = CType("",String)
            Me.columnSL7.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewInterfRow() As InterfRow
            Return CType(Me.NewRow,InterfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InterfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InterfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent InterfRowChanged(Me, New InterfRowChangeEvent(CType(e.Row,InterfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent InterfRowChanging(Me, New InterfRowChangeEvent(CType(e.Row,InterfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent InterfRowDeleted(Me, New InterfRowChangeEvent(CType(e.Row,InterfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent InterfRowDeleting(Me, New InterfRowChangeEvent(CType(e.Row,InterfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveInterfRow(ByVal row As InterfRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet4 = New DataSet4()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "InterfDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub InterfDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.num_ordreColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoutonDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoutonRow)
        
        Private columnId_Tableau As Global.System.Data.DataColumn
        
        Private columnId_Element As Global.System.Data.DataColumn
        
        Private columnnum_ordre As Global.System.Data.DataColumn
        
        Private columnBouton_Lib As Global.System.Data.DataColumn
        
        Private columnPos_X As Global.System.Data.DataColumn
        
        Private columnPos_Y As Global.System.Data.DataColumn
        
        Private columnImpulsion As Global.System.Data.DataColumn
        
        Private columnDuree_Impulsion As Global.System.Data.DataColumn
        
        Public Event BoutonRowChanging As BoutonRowChangeEventHandler
        
        Public Event BoutonRowChanged As BoutonRowChangeEventHandler
        
        Public Event BoutonRowDeleting As BoutonRowChangeEventHandler
        
        Public Event BoutonRowDeleted As BoutonRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Bouton"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_TableauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Tableau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_ElementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Element
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_ordreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_ordre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bouton_LibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBouton_Lib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpulsionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpulsion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Duree_ImpulsionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuree_Impulsion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoutonRow
            Get
                Return CType(Me.Rows(index),BoutonRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBoutonRow(ByVal row As BoutonRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBoutonRow(ByVal Id_Tableau As String, ByVal Id_Element As String, ByVal num_ordre As String, ByVal Bouton_Lib As String, ByVal Pos_X As String, ByVal Pos_Y As String, ByVal Impulsion As String, ByVal Duree_Impulsion As String) As BoutonRow
            Dim rowBoutonRow As BoutonRow = CType(Me.NewRow,BoutonRow)
            Dim columnValuesArray() As Object = New Object() {Id_Tableau, Id_Element, num_ordre, Bouton_Lib, Pos_X, Pos_Y, Impulsion, Duree_Impulsion}
            rowBoutonRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoutonRow)
            Return rowBoutonRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById_TableauId_Element(ByVal Id_Tableau As String, ByVal Id_Element As String) As BoutonRow
            Return CType(Me.Rows.Find(New Object() {Id_Tableau, Id_Element}),BoutonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoutonDataTable = CType(MyBase.Clone,BoutonDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoutonDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId_Tableau = MyBase.Columns("Id_Tableau")
            Me.columnId_Element = MyBase.Columns("Id_Element")
            Me.columnnum_ordre = MyBase.Columns("num_ordre")
            Me.columnBouton_Lib = MyBase.Columns("Bouton_Lib")
            Me.columnPos_X = MyBase.Columns("Pos_X")
            Me.columnPos_Y = MyBase.Columns("Pos_Y")
            Me.columnImpulsion = MyBase.Columns("Impulsion")
            Me.columnDuree_Impulsion = MyBase.Columns("Duree_Impulsion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId_Tableau = New Global.System.Data.DataColumn("Id_Tableau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Tableau)
            Me.columnId_Element = New Global.System.Data.DataColumn("Id_Element", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Element)
            Me.columnnum_ordre = New Global.System.Data.DataColumn("num_ordre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_ordre)
            Me.columnBouton_Lib = New Global.System.Data.DataColumn("Bouton_Lib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBouton_Lib)
            Me.columnPos_X = New Global.System.Data.DataColumn("Pos_X", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_X)
            Me.columnPos_Y = New Global.System.Data.DataColumn("Pos_Y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_Y)
            Me.columnImpulsion = New Global.System.Data.DataColumn("Impulsion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpulsion)
            Me.columnDuree_Impulsion = New Global.System.Data.DataColumn("Duree_Impulsion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuree_Impulsion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Tableau, Me.columnId_Element}, true))
            Me.columnId_Tableau.AllowDBNull = false
            Me.columnId_Element.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBoutonRow() As BoutonRow
            Return CType(Me.NewRow,BoutonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoutonRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoutonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BoutonRowChanged(Me, New BoutonRowChangeEvent(CType(e.Row,BoutonRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BoutonRowChanging(Me, New BoutonRowChangeEvent(CType(e.Row,BoutonRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BoutonRowDeleted(Me, New BoutonRowChangeEvent(CType(e.Row,BoutonRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BoutonRowDeleting(Me, New BoutonRowChangeEvent(CType(e.Row,BoutonRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBoutonRow(ByVal row As BoutonRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet4 = New DataSet4()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoutonDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class VoyantDataTable
        Inherits Global.System.Data.TypedTableBase(Of VoyantRow)
        
        Private columnId_Tableau As Global.System.Data.DataColumn
        
        Private columnId_Element As Global.System.Data.DataColumn
        
        Private columnnum_ordre As Global.System.Data.DataColumn
        
        Private columnLibelle As Global.System.Data.DataColumn
        
        Private columnPos_X As Global.System.Data.DataColumn
        
        Private columnPos_Y As Global.System.Data.DataColumn
        
        Private columnAllume As Global.System.Data.DataColumn
        
        Private columncouleur_marche As Global.System.Data.DataColumn
        
        Private columncouleur_arret As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Voyant"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_TableauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Tableau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_ElementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Element
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_ordreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_ordre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LibelleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibelle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property couleur_marcheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncouleur_marche
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property couleur_arretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncouleur_arret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Count() As Integer
            Return Me.Rows.Count
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VoyantRow
            Get
                Return CType(Me.Rows(index),VoyantRow)
            End Get
        End Property
        
        Public Event VoyantRowChanging As VoyantRowChangeEventHandler
        
        Public Event VoyantRowChanged As VoyantRowChangeEventHandler
        
        Public Event VoyantRowDeleting As VoyantRowChangeEventHandler
        
        Public Event VoyantRowDeleted As VoyantRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVoyantRow(ByVal row As VoyantRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVoyantRow(ByVal Id_Tableau As String, ByVal Id_Element As String, ByVal num_ordre As String, ByVal Libelle As String, ByVal Pos_X As String, ByVal Pos_Y As String, ByVal Allume As String, ByVal couleur_marche As String, ByVal couleur_arret As String) As VoyantRow
            Dim rowVoyantRow As VoyantRow = CType(Me.NewRow,VoyantRow)
            Dim columnValuesArray() As Object = New Object() {Id_Tableau, Id_Element, num_ordre, Libelle, Pos_X, Pos_Y, Allume, couleur_marche, couleur_arret}
            rowVoyantRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVoyantRow)
            Return rowVoyantRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById_TableauId_Element(ByVal Id_Tableau As String, ByVal Id_Element As String) As VoyantRow
            Return CType(Me.Rows.Find(New Object() {Id_Tableau, Id_Element}),VoyantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VoyantDataTable = CType(MyBase.Clone,VoyantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VoyantDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId_Tableau = MyBase.Columns("Id_Tableau")
            Me.columnId_Element = MyBase.Columns("Id_Element")
            Me.columnnum_ordre = MyBase.Columns("num_ordre")
            Me.columnLibelle = MyBase.Columns("Libelle")
            Me.columnPos_X = MyBase.Columns("Pos_X")
            Me.columnPos_Y = MyBase.Columns("Pos_Y")
            Me.columnAllume = MyBase.Columns("Allume")
            Me.columncouleur_marche = MyBase.Columns("couleur_marche")
            Me.columncouleur_arret = MyBase.Columns("couleur_arret")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId_Tableau = New Global.System.Data.DataColumn("Id_Tableau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Tableau)
            Me.columnId_Element = New Global.System.Data.DataColumn("Id_Element", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Element)
            Me.columnnum_ordre = New Global.System.Data.DataColumn("num_ordre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_ordre)
            Me.columnLibelle = New Global.System.Data.DataColumn("Libelle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibelle)
            Me.columnPos_X = New Global.System.Data.DataColumn("Pos_X", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_X)
            Me.columnPos_Y = New Global.System.Data.DataColumn("Pos_Y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_Y)
            Me.columnAllume = New Global.System.Data.DataColumn("Allume", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllume)
            Me.columncouleur_marche = New Global.System.Data.DataColumn("couleur_marche", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncouleur_marche)
            Me.columncouleur_arret = New Global.System.Data.DataColumn("couleur_arret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncouleur_arret)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Tableau, Me.columnId_Element}, true))
            Me.columnId_Tableau.AllowDBNull = false
            Me.columnId_Element.AllowDBNull = false
            Me.columnLibelle.DefaultValue = CType("",String)
            Me.columnPos_X.DefaultValue = CType("",String)
            Me.columnPos_Y.DefaultValue = CType("",String)
            Me.columnAllume.DefaultValue = CType("",String)
            Me.columncouleur_marche.DefaultValue = CType("",String)
            Me.columncouleur_arret.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVoyantRow() As VoyantRow
            Return CType(Me.NewRow,VoyantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VoyantRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VoyantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VoyantRowChanged(Me, New VoyantRowChangeEvent(CType(e.Row,VoyantRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VoyantRowChanging(Me, New VoyantRowChangeEvent(CType(e.Row,VoyantRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VoyantRowDeleted(Me, New VoyantRowChangeEvent(CType(e.Row,VoyantRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VoyantRowDeleting(Me, New VoyantRowChangeEvent(CType(e.Row,VoyantRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVoyantRow(ByVal row As VoyantRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet4 = New DataSet4()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "VoyantDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FonctionLDataTable
        Inherits Global.System.Data.TypedTableBase(Of FonctionLRow)
        
        Private columnId_Tableau As Global.System.Data.DataColumn
        
        Private columnId_Element As Global.System.Data.DataColumn
        
        Private columnnum_ordre As Global.System.Data.DataColumn
        
        Private columnLibelle As Global.System.Data.DataColumn
        
        Private columnPos_X As Global.System.Data.DataColumn
        
        Private columnPos_Y As Global.System.Data.DataColumn
        
        Private columnE1 As Global.System.Data.DataColumn
        
        Private columnE2 As Global.System.Data.DataColumn
        
        Private columnE3 As Global.System.Data.DataColumn
        
        Private columnE4 As Global.System.Data.DataColumn
        
        Private columnE5 As Global.System.Data.DataColumn
        
        Private columnE6 As Global.System.Data.DataColumn
        
        Private columnET As Global.System.Data.DataColumn
        
        Private columnNON As Global.System.Data.DataColumn
        
        Private columnOU_EXCLU As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FonctionL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_TableauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Tableau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_ElementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Element
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_ordreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_ordre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LibelleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibelle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnE3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnE4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnE5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnE6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OU_EXCLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOU_EXCLU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Count() As Integer
            Return Me.Rows.Count
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FonctionLRow
            Get
                Return CType(Me.Rows(index),FonctionLRow)
            End Get
        End Property
        
        Public Event FonctionLRowChanging As FonctionLRowChangeEventHandler
        
        Public Event FonctionLRowChanged As FonctionLRowChangeEventHandler
        
        Public Event FonctionLRowDeleting As FonctionLRowChangeEventHandler
        
        Public Event FonctionLRowDeleted As FonctionLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFonctionLRow(ByVal row As FonctionLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFonctionLRow(ByVal Id_Tableau As String, ByVal Id_Element As String, ByVal num_ordre As String, ByVal Libelle As String, ByVal Pos_X As String, ByVal Pos_Y As String, ByVal E1 As String, ByVal E2 As String, ByVal E3 As String, ByVal E4 As String, ByVal E5 As String, ByVal E6 As String, ByVal ET As String, ByVal NON As String, ByVal OU_EXCLU As String) As FonctionLRow
            Dim rowFonctionLRow As FonctionLRow = CType(Me.NewRow,FonctionLRow)
            Dim columnValuesArray() As Object = New Object() {Id_Tableau, Id_Element, num_ordre, Libelle, Pos_X, Pos_Y, E1, E2, E3, E4, E5, E6, ET, NON, OU_EXCLU}
            rowFonctionLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFonctionLRow)
            Return rowFonctionLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById_TableauId_Element(ByVal Id_Tableau As String, ByVal Id_Element As String) As FonctionLRow
            Return CType(Me.Rows.Find(New Object() {Id_Tableau, Id_Element}),FonctionLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FonctionLDataTable = CType(MyBase.Clone,FonctionLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FonctionLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId_Tableau = MyBase.Columns("Id_Tableau")
            Me.columnId_Element = MyBase.Columns("Id_Element")
            Me.columnnum_ordre = MyBase.Columns("num_ordre")
            Me.columnLibelle = MyBase.Columns("Libelle")
            Me.columnPos_X = MyBase.Columns("Pos_X")
            Me.columnPos_Y = MyBase.Columns("Pos_Y")
            Me.columnE1 = MyBase.Columns("E1")
            Me.columnE2 = MyBase.Columns("E2")
            Me.columnE3 = MyBase.Columns("E3")
            Me.columnE4 = MyBase.Columns("E4")
            Me.columnE5 = MyBase.Columns("E5")
            Me.columnE6 = MyBase.Columns("E6")
            Me.columnET = MyBase.Columns("ET")
            Me.columnNON = MyBase.Columns("NON")
            Me.columnOU_EXCLU = MyBase.Columns("OU_EXCLU")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId_Tableau = New Global.System.Data.DataColumn("Id_Tableau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Tableau)
            Me.columnId_Element = New Global.System.Data.DataColumn("Id_Element", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Element)
            Me.columnnum_ordre = New Global.System.Data.DataColumn("num_ordre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_ordre)
            Me.columnLibelle = New Global.System.Data.DataColumn("Libelle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibelle)
            Me.columnPos_X = New Global.System.Data.DataColumn("Pos_X", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_X)
            Me.columnPos_Y = New Global.System.Data.DataColumn("Pos_Y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_Y)
            Me.columnE1 = New Global.System.Data.DataColumn("E1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE1)
            Me.columnE2 = New Global.System.Data.DataColumn("E2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE2)
            Me.columnE3 = New Global.System.Data.DataColumn("E3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE3)
            Me.columnE4 = New Global.System.Data.DataColumn("E4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE4)
            Me.columnE5 = New Global.System.Data.DataColumn("E5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE5)
            Me.columnE6 = New Global.System.Data.DataColumn("E6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE6)
            Me.columnET = New Global.System.Data.DataColumn("ET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnET)
            Me.columnNON = New Global.System.Data.DataColumn("NON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNON)
            Me.columnOU_EXCLU = New Global.System.Data.DataColumn("OU_EXCLU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOU_EXCLU)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Tableau, Me.columnId_Element}, true))
            Me.columnId_Tableau.AllowDBNull = false
            Me.columnId_Element.AllowDBNull = false
            Me.columnLibelle.DefaultValue = CType("",String)
            Me.columnPos_X.DefaultValue = CType("",String)
            Me.columnPos_Y.DefaultValue = CType("",String)
            Me.columnE1.DefaultValue = CType("",String)
            Me.columnE2.DefaultValue = CType("",String)
            Me.columnE3.DefaultValue = CType("",String)
            Me.columnE4.DefaultValue = CType("",String)
            Me.columnE5.DefaultValue = CType("",String)
            Me.columnE6.DefaultValue = CType("",String)
            Me.columnET.DefaultValue = CType("",String)
            Me.columnNON.DefaultValue = CType("",String)
            Me.columnOU_EXCLU.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFonctionLRow() As FonctionLRow
            Return CType(Me.NewRow,FonctionLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FonctionLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FonctionLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FonctionLRowChanged(Me, New FonctionLRowChangeEvent(CType(e.Row,FonctionLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FonctionLRowChanging(Me, New FonctionLRowChangeEvent(CType(e.Row,FonctionLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FonctionLRowDeleted(Me, New FonctionLRowChangeEvent(CType(e.Row,FonctionLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FonctionLRowDeleting(Me, New FonctionLRowChangeEvent(CType(e.Row,FonctionLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFonctionLRow(ByVal row As FonctionLRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet4 = New DataSet4()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FonctionLDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AfficheurDataTable
        Inherits Global.System.Data.TypedTableBase(Of AfficheurRow)
        
        Private columnId_Tableau As Global.System.Data.DataColumn
        
        Private columnId_Element As Global.System.Data.DataColumn
        
        Private columnnum_ordre As Global.System.Data.DataColumn
        
        Private columnLibelle As Global.System.Data.DataColumn
        
        Private columnUnite As Global.System.Data.DataColumn
        
        Private columnNbre_decimal As Global.System.Data.DataColumn
        
        Private columnPos_X As Global.System.Data.DataColumn
        
        Private columnPos_Y As Global.System.Data.DataColumn
        
        Private columnValeur As Global.System.Data.DataColumn
        
        Private columncouleur_texte As Global.System.Data.DataColumn
        
        Private columncouleur_fond As Global.System.Data.DataColumn
        
        Public Event AfficheurRowChanging As AfficheurRowChangeEventHandler
        
        Public Event AfficheurRowChanged As AfficheurRowChangeEventHandler
        
        Public Event AfficheurRowDeleting As AfficheurRowChangeEventHandler
        
        Public Event AfficheurRowDeleted As AfficheurRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Afficheur"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_TableauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Tableau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_ElementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Element
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_ordreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_ordre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LibelleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibelle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UniteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nbre_decimalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNbre_decimal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValeurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValeur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property couleur_texteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncouleur_texte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property couleur_fondColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncouleur_fond
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AfficheurRow
            Get
                Return CType(Me.Rows(index),AfficheurRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAfficheurRow(ByVal row As AfficheurRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAfficheurRow(ByVal Id_Tableau As String, ByVal Id_Element As String, ByVal num_ordre As String, ByVal Libelle As String, ByVal Unite As String, ByVal Nbre_decimal As String, ByVal Pos_X As String, ByVal Pos_Y As String, ByVal Valeur As String, ByVal couleur_texte As String, ByVal couleur_fond As String) As AfficheurRow
            Dim rowAfficheurRow As AfficheurRow = CType(Me.NewRow,AfficheurRow)
            Dim columnValuesArray() As Object = New Object() {Id_Tableau, Id_Element, num_ordre, Libelle, Unite, Nbre_decimal, Pos_X, Pos_Y, Valeur, couleur_texte, couleur_fond}
            rowAfficheurRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAfficheurRow)
            Return rowAfficheurRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById_TableauId_Element(ByVal Id_Tableau As String, ByVal Id_Element As String) As AfficheurRow
            Return CType(Me.Rows.Find(New Object() {Id_Tableau, Id_Element}),AfficheurRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AfficheurDataTable = CType(MyBase.Clone,AfficheurDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AfficheurDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId_Tableau = MyBase.Columns("Id_Tableau")
            Me.columnId_Element = MyBase.Columns("Id_Element")
            Me.columnnum_ordre = MyBase.Columns("num_ordre")
            Me.columnLibelle = MyBase.Columns("Libelle")
            Me.columnUnite = MyBase.Columns("Unite")
            Me.columnNbre_decimal = MyBase.Columns("Nbre_decimal")
            Me.columnPos_X = MyBase.Columns("Pos_X")
            Me.columnPos_Y = MyBase.Columns("Pos_Y")
            Me.columnValeur = MyBase.Columns("Valeur")
            Me.columncouleur_texte = MyBase.Columns("couleur_texte")
            Me.columncouleur_fond = MyBase.Columns("couleur_fond")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId_Tableau = New Global.System.Data.DataColumn("Id_Tableau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Tableau)
            Me.columnId_Element = New Global.System.Data.DataColumn("Id_Element", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Element)
            Me.columnnum_ordre = New Global.System.Data.DataColumn("num_ordre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_ordre)
            Me.columnLibelle = New Global.System.Data.DataColumn("Libelle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibelle)
            Me.columnUnite = New Global.System.Data.DataColumn("Unite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnite)
            Me.columnNbre_decimal = New Global.System.Data.DataColumn("Nbre_decimal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNbre_decimal)
            Me.columnPos_X = New Global.System.Data.DataColumn("Pos_X", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_X)
            Me.columnPos_Y = New Global.System.Data.DataColumn("Pos_Y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_Y)
            Me.columnValeur = New Global.System.Data.DataColumn("Valeur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValeur)
            Me.columncouleur_texte = New Global.System.Data.DataColumn("couleur_texte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncouleur_texte)
            Me.columncouleur_fond = New Global.System.Data.DataColumn("couleur_fond", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncouleur_fond)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Tableau, Me.columnId_Element}, true))
            Me.columnId_Tableau.AllowDBNull = false
            Me.columnId_Element.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAfficheurRow() As AfficheurRow
            Return CType(Me.NewRow,AfficheurRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AfficheurRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AfficheurRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AfficheurRowChanged(Me, New AfficheurRowChangeEvent(CType(e.Row,AfficheurRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AfficheurRowChanging(Me, New AfficheurRowChangeEvent(CType(e.Row,AfficheurRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AfficheurRowDeleted(Me, New AfficheurRowChangeEvent(CType(e.Row,AfficheurRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AfficheurRowDeleting(Me, New AfficheurRowChangeEvent(CType(e.Row,AfficheurRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAfficheurRow(ByVal row As AfficheurRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet4 = New DataSet4()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AfficheurDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ComparADataTable
        Inherits Global.System.Data.TypedTableBase(Of ComparARow)
        
        Private columnId_Tableau As Global.System.Data.DataColumn
        
        Private columnId_Element As Global.System.Data.DataColumn
        
        Private columnnum_ordre As Global.System.Data.DataColumn
        
        Private columnLibelle As Global.System.Data.DataColumn
        
        Private columnValeur_consigne As Global.System.Data.DataColumn
        
        Private columnPos_X As Global.System.Data.DataColumn
        
        Private columnPos_Y As Global.System.Data.DataColumn
        
        Private columnValeur1 As Global.System.Data.DataColumn
        
        Private columnValeur2 As Global.System.Data.DataColumn
        
        Private columnConstante As Global.System.Data.DataColumn
        
        Private columnHysteresie As Global.System.Data.DataColumn
        
        Private columnSortie_inverse As Global.System.Data.DataColumn
        
        Public Event ComparARowChanging As ComparARowChangeEventHandler
        
        Public Event ComparARowChanged As ComparARowChangeEventHandler
        
        Public Event ComparARowDeleting As ComparARowChangeEventHandler
        
        Public Event ComparARowDeleted As ComparARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ComparA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_TableauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Tableau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_ElementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Element
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_ordreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_ordre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LibelleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibelle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valeur_consigneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValeur_consigne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valeur1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnValeur1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valeur2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnValeur2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConstanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HysteresieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHysteresie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sortie_inverseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortie_inverse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ComparARow
            Get
                Return CType(Me.Rows(index),ComparARow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddComparARow(ByVal row As ComparARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddComparARow(ByVal Id_Tableau As String, ByVal Id_Element As String, ByVal num_ordre As String, ByVal Libelle As String, ByVal Valeur_consigne As String, ByVal Pos_X As String, ByVal Pos_Y As String, ByVal Valeur1 As String, ByVal Valeur2 As String, ByVal Constante As String, ByVal Hysteresie As String, ByVal Sortie_inverse As String) As ComparARow
            Dim rowComparARow As ComparARow = CType(Me.NewRow,ComparARow)
            Dim columnValuesArray() As Object = New Object() {Id_Tableau, Id_Element, num_ordre, Libelle, Valeur_consigne, Pos_X, Pos_Y, Valeur1, Valeur2, Constante, Hysteresie, Sortie_inverse}
            rowComparARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComparARow)
            Return rowComparARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById_TableauId_Element(ByVal Id_Tableau As String, ByVal Id_Element As String) As ComparARow
            Return CType(Me.Rows.Find(New Object() {Id_Tableau, Id_Element}),ComparARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComparADataTable = CType(MyBase.Clone,ComparADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComparADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId_Tableau = MyBase.Columns("Id_Tableau")
            Me.columnId_Element = MyBase.Columns("Id_Element")
            Me.columnnum_ordre = MyBase.Columns("num_ordre")
            Me.columnLibelle = MyBase.Columns("Libelle")
            Me.columnValeur_consigne = MyBase.Columns("Valeur_consigne")
            Me.columnPos_X = MyBase.Columns("Pos_X")
            Me.columnPos_Y = MyBase.Columns("Pos_Y")
            Me.columnValeur1 = MyBase.Columns("Valeur1")
            Me.columnValeur2 = MyBase.Columns("Valeur2")
            Me.columnConstante = MyBase.Columns("Constante")
            Me.columnHysteresie = MyBase.Columns("Hysteresie")
            Me.columnSortie_inverse = MyBase.Columns("Sortie_inverse")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId_Tableau = New Global.System.Data.DataColumn("Id_Tableau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Tableau)
            Me.columnId_Element = New Global.System.Data.DataColumn("Id_Element", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Element)
            Me.columnnum_ordre = New Global.System.Data.DataColumn("num_ordre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_ordre)
            Me.columnLibelle = New Global.System.Data.DataColumn("Libelle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibelle)
            Me.columnValeur_consigne = New Global.System.Data.DataColumn("Valeur_consigne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValeur_consigne)
            Me.columnPos_X = New Global.System.Data.DataColumn("Pos_X", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_X)
            Me.columnPos_Y = New Global.System.Data.DataColumn("Pos_Y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_Y)
            Me.columnValeur1 = New Global.System.Data.DataColumn("Valeur1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValeur1)
            Me.columnValeur2 = New Global.System.Data.DataColumn("Valeur2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValeur2)
            Me.columnConstante = New Global.System.Data.DataColumn("Constante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstante)
            Me.columnHysteresie = New Global.System.Data.DataColumn("Hysteresie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHysteresie)
            Me.columnSortie_inverse = New Global.System.Data.DataColumn("Sortie_inverse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortie_inverse)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Tableau, Me.columnId_Element}, true))
            Me.columnId_Tableau.AllowDBNull = false
            Me.columnId_Element.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewComparARow() As ComparARow
            Return CType(Me.NewRow,ComparARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComparARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComparARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ComparARowChanged(Me, New ComparARowChangeEvent(CType(e.Row,ComparARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ComparARowChanging(Me, New ComparARowChangeEvent(CType(e.Row,ComparARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ComparARowDeleted(Me, New ComparARowChangeEvent(CType(e.Row,ComparARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ComparARowDeleting(Me, New ComparARowChangeEvent(CType(e.Row,ComparARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveComparARow(ByVal row As ComparARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet4 = New DataSet4()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ComparADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TableauRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TableauRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TableauRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TableauRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TempoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TempoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TempoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TempoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InterfRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InterfRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As InterfRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As InterfRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BoutonRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BoutonRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BoutonRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BoutonRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VoyantRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VoyantRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VoyantRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VoyantRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FonctionLRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FonctionLRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FonctionLRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FonctionLRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AfficheurRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AfficheurRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AfficheurRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AfficheurRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ComparARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ComparARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ComparARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ComparARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TableauRow
        Inherits Global.System.Data.DataRow
        
        Private tableTableau As TableauDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTableau = CType(Me.Table,TableauDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Tableau() As String
            Get
                Return CType(Me(Me.tableTableau.Id_TableauColumn),String)
            End Get
            Set
                Me(Me.tableTableau.Id_TableauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Element() As String
            Get
                Try 
                    Return CType(Me(Me.tableTableau.Id_ElementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Id_Element (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTableau.Id_ElementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nom_Parametre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTableau.Nom_ParametreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Nom_Parametre (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTableau.Nom_ParametreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lib_Parametre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTableau.Lib_ParametreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Lib_Parametre (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTableau.Lib_ParametreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_X() As String
            Get
                Try 
                    Return CType(Me(Me.tableTableau.Pos_XColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_X (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTableau.Pos_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Y() As String
            Get
                Try 
                    Return CType(Me(Me.tableTableau.Pos_YColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_Y (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTableau.Pos_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taille_X() As String
            Get
                Try 
                    Return CType(Me(Me.tableTableau.Taille_XColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Taille_X (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTableau.Taille_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taille_Y() As String
            Get
                Try 
                    Return CType(Me(Me.tableTableau.Taille_YColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Taille_Y (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTableau.Taille_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taille_Max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTableau.Taille_MaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Taille_Max (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTableau.Taille_MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsId_ElementNull() As Boolean
            Return Me.IsNull(Me.tableTableau.Id_ElementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetId_ElementNull()
            Me(Me.tableTableau.Id_ElementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNom_ParametreNull() As Boolean
            Return Me.IsNull(Me.tableTableau.Nom_ParametreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNom_ParametreNull()
            Me(Me.tableTableau.Nom_ParametreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLib_ParametreNull() As Boolean
            Return Me.IsNull(Me.tableTableau.Lib_ParametreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLib_ParametreNull()
            Me(Me.tableTableau.Lib_ParametreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_XNull() As Boolean
            Return Me.IsNull(Me.tableTableau.Pos_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_XNull()
            Me(Me.tableTableau.Pos_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_YNull() As Boolean
            Return Me.IsNull(Me.tableTableau.Pos_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_YNull()
            Me(Me.tableTableau.Pos_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaille_XNull() As Boolean
            Return Me.IsNull(Me.tableTableau.Taille_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaille_XNull()
            Me(Me.tableTableau.Taille_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaille_YNull() As Boolean
            Return Me.IsNull(Me.tableTableau.Taille_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaille_YNull()
            Me(Me.tableTableau.Taille_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaille_MaxNull() As Boolean
            Return Me.IsNull(Me.tableTableau.Taille_MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaille_MaxNull()
            Me(Me.tableTableau.Taille_MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TempoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTempo As TempoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTempo = CType(Me.Table,TempoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Tableau() As String
            Get
                Return CType(Me(Me.tableTempo.Id_TableauColumn),String)
            End Get
            Set
                Me(Me.tableTempo.Id_TableauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Element() As String
            Get
                Return CType(Me(Me.tableTempo.Id_ElementColumn),String)
            End Get
            Set
                Me(Me.tableTempo.Id_ElementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_ordre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempo.num_ordreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur num_ordre (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempo.num_ordreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tempo_Lib() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempo.Tempo_LibColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Tempo_Lib (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempo.Tempo_LibColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valeur_consigne() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempo.Valeur_consigneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Valeur_consigne (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempo.Valeur_consigneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_X() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempo.Pos_XColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_X (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempo.Pos_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Y() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempo.Pos_YColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_Y (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempo.Pos_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Demarre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempo.DemarreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Demarre (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempo.DemarreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arret() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempo.ArretColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Arret (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempo.ArretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sortie_pendant() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempo.Sortie_pendantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Sortie_pendant (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempo.Sortie_pendantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnum_ordreNull() As Boolean
            Return Me.IsNull(Me.tableTempo.num_ordreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnum_ordreNull()
            Me(Me.tableTempo.num_ordreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempo_LibNull() As Boolean
            Return Me.IsNull(Me.tableTempo.Tempo_LibColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempo_LibNull()
            Me(Me.tableTempo.Tempo_LibColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValeur_consigneNull() As Boolean
            Return Me.IsNull(Me.tableTempo.Valeur_consigneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValeur_consigneNull()
            Me(Me.tableTempo.Valeur_consigneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_XNull() As Boolean
            Return Me.IsNull(Me.tableTempo.Pos_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_XNull()
            Me(Me.tableTempo.Pos_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_YNull() As Boolean
            Return Me.IsNull(Me.tableTempo.Pos_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_YNull()
            Me(Me.tableTempo.Pos_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDemarreNull() As Boolean
            Return Me.IsNull(Me.tableTempo.DemarreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDemarreNull()
            Me(Me.tableTempo.DemarreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArretNull() As Boolean
            Return Me.IsNull(Me.tableTempo.ArretColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArretNull()
            Me(Me.tableTempo.ArretColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortie_pendantNull() As Boolean
            Return Me.IsNull(Me.tableTempo.Sortie_pendantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortie_pendantNull()
            Me(Me.tableTempo.Sortie_pendantColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InterfRow
        Inherits Global.System.Data.DataRow
        
        Private tableInterf As InterfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInterf = CType(Me.Table,InterfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Tableau() As String
            Get
                Return CType(Me(Me.tableInterf.Id_TableauColumn),String)
            End Get
            Set
                Me(Me.tableInterf.Id_TableauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Element() As String
            Get
                Return CType(Me(Me.tableInterf.Id_ElementColumn),String)
            End Get
            Set
                Me(Me.tableInterf.Id_ElementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_ordre() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterf.num_ordreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur num_ordre (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterf.num_ordreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterf.num_serieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur num_serie (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterf.num_serieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Libelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterf.LibelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Libelle (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterf.LibelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_X() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterf.Pos_XColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_X (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterf.Pos_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Y() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterf.Pos_YColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_Y (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterf.Pos_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SL0() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterf.SL0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur SL0 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterf.SL0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SL1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterf.SL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur SL1 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterf.SL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SL2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterf.SL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur SL2 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterf.SL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SL3() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterf.SL3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur SL3 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterf.SL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SL4() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterf.SL4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur SL4 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterf.SL4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SL5() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterf.SL5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur SL5 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterf.SL5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SL6() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterf.SL6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur SL6 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterf.SL6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SL7() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterf.SL7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur SL7 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterf.SL7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnum_ordreNull() As Boolean
            Return Me.IsNull(Me.tableInterf.num_ordreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnum_ordreNull()
            Me(Me.tableInterf.num_ordreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnum_serieNull() As Boolean
            Return Me.IsNull(Me.tableInterf.num_serieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnum_serieNull()
            Me(Me.tableInterf.num_serieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLibelleNull() As Boolean
            Return Me.IsNull(Me.tableInterf.LibelleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLibelleNull()
            Me(Me.tableInterf.LibelleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_XNull() As Boolean
            Return Me.IsNull(Me.tableInterf.Pos_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_XNull()
            Me(Me.tableInterf.Pos_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_YNull() As Boolean
            Return Me.IsNull(Me.tableInterf.Pos_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_YNull()
            Me(Me.tableInterf.Pos_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSL0Null() As Boolean
            Return Me.IsNull(Me.tableInterf.SL0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSL0Null()
            Me(Me.tableInterf.SL0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSL1Null() As Boolean
            Return Me.IsNull(Me.tableInterf.SL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSL1Null()
            Me(Me.tableInterf.SL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSL2Null() As Boolean
            Return Me.IsNull(Me.tableInterf.SL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSL2Null()
            Me(Me.tableInterf.SL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSL3Null() As Boolean
            Return Me.IsNull(Me.tableInterf.SL3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSL3Null()
            Me(Me.tableInterf.SL3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSL4Null() As Boolean
            Return Me.IsNull(Me.tableInterf.SL4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSL4Null()
            Me(Me.tableInterf.SL4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSL5Null() As Boolean
            Return Me.IsNull(Me.tableInterf.SL5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSL5Null()
            Me(Me.tableInterf.SL5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSL6Null() As Boolean
            Return Me.IsNull(Me.tableInterf.SL6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSL6Null()
            Me(Me.tableInterf.SL6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSL7Null() As Boolean
            Return Me.IsNull(Me.tableInterf.SL7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSL7Null()
            Me(Me.tableInterf.SL7Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BoutonRow
        Inherits Global.System.Data.DataRow
        
        Private tableBouton As BoutonDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBouton = CType(Me.Table,BoutonDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Tableau() As String
            Get
                Return CType(Me(Me.tableBouton.Id_TableauColumn),String)
            End Get
            Set
                Me(Me.tableBouton.Id_TableauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Element() As String
            Get
                Return CType(Me(Me.tableBouton.Id_ElementColumn),String)
            End Get
            Set
                Me(Me.tableBouton.Id_ElementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_ordre() As String
            Get
                Try 
                    Return CType(Me(Me.tableBouton.num_ordreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur num_ordre (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBouton.num_ordreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bouton_Lib() As String
            Get
                Try 
                    Return CType(Me(Me.tableBouton.Bouton_LibColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Bouton_Lib (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBouton.Bouton_LibColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_X() As String
            Get
                Try 
                    Return CType(Me(Me.tableBouton.Pos_XColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_X (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBouton.Pos_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Y() As String
            Get
                Try 
                    Return CType(Me(Me.tableBouton.Pos_YColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_Y (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBouton.Pos_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Impulsion() As String
            Get
                Try 
                    Return CType(Me(Me.tableBouton.ImpulsionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Impulsion (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBouton.ImpulsionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duree_Impulsion() As String
            Get
                Try 
                    Return CType(Me(Me.tableBouton.Duree_ImpulsionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Duree_Impulsion (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBouton.Duree_ImpulsionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnum_ordreNull() As Boolean
            Return Me.IsNull(Me.tableBouton.num_ordreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnum_ordreNull()
            Me(Me.tableBouton.num_ordreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBouton_LibNull() As Boolean
            Return Me.IsNull(Me.tableBouton.Bouton_LibColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBouton_LibNull()
            Me(Me.tableBouton.Bouton_LibColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_XNull() As Boolean
            Return Me.IsNull(Me.tableBouton.Pos_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_XNull()
            Me(Me.tableBouton.Pos_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_YNull() As Boolean
            Return Me.IsNull(Me.tableBouton.Pos_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_YNull()
            Me(Me.tableBouton.Pos_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpulsionNull() As Boolean
            Return Me.IsNull(Me.tableBouton.ImpulsionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpulsionNull()
            Me(Me.tableBouton.ImpulsionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDuree_ImpulsionNull() As Boolean
            Return Me.IsNull(Me.tableBouton.Duree_ImpulsionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDuree_ImpulsionNull()
            Me(Me.tableBouton.Duree_ImpulsionColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VoyantRow
        Inherits Global.System.Data.DataRow
        
        Private tableVoyant As VoyantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVoyant = CType(Me.Table,VoyantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Tableau() As String
            Get
                Return CType(Me(Me.tableVoyant.Id_TableauColumn),String)
            End Get
            Set
                Me(Me.tableVoyant.Id_TableauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Element() As String
            Get
                Return CType(Me(Me.tableVoyant.Id_ElementColumn),String)
            End Get
            Set
                Me(Me.tableVoyant.Id_ElementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_ordre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoyant.num_ordreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur num_ordre (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoyant.num_ordreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Libelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoyant.LibelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Libelle (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoyant.LibelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_X() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoyant.Pos_XColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_X (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoyant.Pos_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Y() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoyant.Pos_YColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_Y (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoyant.Pos_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allume() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoyant.AllumeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Allume (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoyant.AllumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property couleur_marche() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoyant.couleur_marcheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur couleur_marche (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoyant.couleur_marcheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property couleur_arret() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoyant.couleur_arretColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur couleur_arret (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoyant.couleur_arretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnum_ordreNull() As Boolean
            Return Me.IsNull(Me.tableVoyant.num_ordreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnum_ordreNull()
            Me(Me.tableVoyant.num_ordreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLibelleNull() As Boolean
            Return Me.IsNull(Me.tableVoyant.LibelleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLibelleNull()
            Me(Me.tableVoyant.LibelleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_XNull() As Boolean
            Return Me.IsNull(Me.tableVoyant.Pos_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_XNull()
            Me(Me.tableVoyant.Pos_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_YNull() As Boolean
            Return Me.IsNull(Me.tableVoyant.Pos_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_YNull()
            Me(Me.tableVoyant.Pos_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllumeNull() As Boolean
            Return Me.IsNull(Me.tableVoyant.AllumeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllumeNull()
            Me(Me.tableVoyant.AllumeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscouleur_marcheNull() As Boolean
            Return Me.IsNull(Me.tableVoyant.couleur_marcheColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcouleur_marcheNull()
            Me(Me.tableVoyant.couleur_marcheColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscouleur_arretNull() As Boolean
            Return Me.IsNull(Me.tableVoyant.couleur_arretColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcouleur_arretNull()
            Me(Me.tableVoyant.couleur_arretColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FonctionLRow
        Inherits Global.System.Data.DataRow
        
        Private tableFonctionL As FonctionLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFonctionL = CType(Me.Table,FonctionLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Tableau() As String
            Get
                Return CType(Me(Me.tableFonctionL.Id_TableauColumn),String)
            End Get
            Set
                Me(Me.tableFonctionL.Id_TableauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Element() As String
            Get
                Return CType(Me(Me.tableFonctionL.Id_ElementColumn),String)
            End Get
            Set
                Me(Me.tableFonctionL.Id_ElementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_ordre() As String
            Get
                Try 
                    Return CType(Me(Me.tableFonctionL.num_ordreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur num_ordre (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFonctionL.num_ordreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Libelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableFonctionL.LibelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Libelle (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFonctionL.LibelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_X() As String
            Get
                Try 
                    Return CType(Me(Me.tableFonctionL.Pos_XColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_X (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFonctionL.Pos_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Y() As String
            Get
                Try 
                    Return CType(Me(Me.tableFonctionL.Pos_YColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_Y (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFonctionL.Pos_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFonctionL.E1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur E1 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFonctionL.E1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFonctionL.E2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur E2 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFonctionL.E2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFonctionL.E3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur E3 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFonctionL.E3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFonctionL.E4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur E4 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFonctionL.E4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFonctionL.E5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur E5 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFonctionL.E5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFonctionL.E6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur E6 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFonctionL.E6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ET() As String
            Get
                Try 
                    Return CType(Me(Me.tableFonctionL.ETColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur ET (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFonctionL.ETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NON() As String
            Get
                Try 
                    Return CType(Me(Me.tableFonctionL.NONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur NON (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFonctionL.NONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OU_EXCLU() As String
            Get
                Try 
                    Return CType(Me(Me.tableFonctionL.OU_EXCLUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur OU_EXCLU (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFonctionL.OU_EXCLUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnum_ordreNull() As Boolean
            Return Me.IsNull(Me.tableFonctionL.num_ordreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnum_ordreNull()
            Me(Me.tableFonctionL.num_ordreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLibelleNull() As Boolean
            Return Me.IsNull(Me.tableFonctionL.LibelleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLibelleNull()
            Me(Me.tableFonctionL.LibelleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_XNull() As Boolean
            Return Me.IsNull(Me.tableFonctionL.Pos_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_XNull()
            Me(Me.tableFonctionL.Pos_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_YNull() As Boolean
            Return Me.IsNull(Me.tableFonctionL.Pos_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_YNull()
            Me(Me.tableFonctionL.Pos_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE1Null() As Boolean
            Return Me.IsNull(Me.tableFonctionL.E1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE1Null()
            Me(Me.tableFonctionL.E1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE2Null() As Boolean
            Return Me.IsNull(Me.tableFonctionL.E2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE2Null()
            Me(Me.tableFonctionL.E2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE3Null() As Boolean
            Return Me.IsNull(Me.tableFonctionL.E3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE3Null()
            Me(Me.tableFonctionL.E3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE4Null() As Boolean
            Return Me.IsNull(Me.tableFonctionL.E4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE4Null()
            Me(Me.tableFonctionL.E4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE5Null() As Boolean
            Return Me.IsNull(Me.tableFonctionL.E5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE5Null()
            Me(Me.tableFonctionL.E5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE6Null() As Boolean
            Return Me.IsNull(Me.tableFonctionL.E6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE6Null()
            Me(Me.tableFonctionL.E6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsETNull() As Boolean
            Return Me.IsNull(Me.tableFonctionL.ETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetETNull()
            Me(Me.tableFonctionL.ETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNONNull() As Boolean
            Return Me.IsNull(Me.tableFonctionL.NONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNONNull()
            Me(Me.tableFonctionL.NONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOU_EXCLUNull() As Boolean
            Return Me.IsNull(Me.tableFonctionL.OU_EXCLUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOU_EXCLUNull()
            Me(Me.tableFonctionL.OU_EXCLUColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AfficheurRow
        Inherits Global.System.Data.DataRow
        
        Private tableAfficheur As AfficheurDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAfficheur = CType(Me.Table,AfficheurDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Tableau() As String
            Get
                Return CType(Me(Me.tableAfficheur.Id_TableauColumn),String)
            End Get
            Set
                Me(Me.tableAfficheur.Id_TableauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Element() As String
            Get
                Return CType(Me(Me.tableAfficheur.Id_ElementColumn),String)
            End Get
            Set
                Me(Me.tableAfficheur.Id_ElementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_ordre() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfficheur.num_ordreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur num_ordre (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfficheur.num_ordreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Libelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfficheur.LibelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Libelle (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfficheur.LibelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unite() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfficheur.UniteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Unite (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfficheur.UniteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nbre_decimal() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfficheur.Nbre_decimalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Nbre_decimal (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfficheur.Nbre_decimalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_X() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfficheur.Pos_XColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_X (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfficheur.Pos_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Y() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfficheur.Pos_YColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_Y (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfficheur.Pos_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valeur() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfficheur.ValeurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Valeur (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfficheur.ValeurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property couleur_texte() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfficheur.couleur_texteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur couleur_texte (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfficheur.couleur_texteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property couleur_fond() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfficheur.couleur_fondColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur couleur_fond (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfficheur.couleur_fondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnum_ordreNull() As Boolean
            Return Me.IsNull(Me.tableAfficheur.num_ordreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnum_ordreNull()
            Me(Me.tableAfficheur.num_ordreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLibelleNull() As Boolean
            Return Me.IsNull(Me.tableAfficheur.LibelleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLibelleNull()
            Me(Me.tableAfficheur.LibelleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUniteNull() As Boolean
            Return Me.IsNull(Me.tableAfficheur.UniteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUniteNull()
            Me(Me.tableAfficheur.UniteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNbre_decimalNull() As Boolean
            Return Me.IsNull(Me.tableAfficheur.Nbre_decimalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNbre_decimalNull()
            Me(Me.tableAfficheur.Nbre_decimalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_XNull() As Boolean
            Return Me.IsNull(Me.tableAfficheur.Pos_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_XNull()
            Me(Me.tableAfficheur.Pos_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_YNull() As Boolean
            Return Me.IsNull(Me.tableAfficheur.Pos_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_YNull()
            Me(Me.tableAfficheur.Pos_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValeurNull() As Boolean
            Return Me.IsNull(Me.tableAfficheur.ValeurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValeurNull()
            Me(Me.tableAfficheur.ValeurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscouleur_texteNull() As Boolean
            Return Me.IsNull(Me.tableAfficheur.couleur_texteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcouleur_texteNull()
            Me(Me.tableAfficheur.couleur_texteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscouleur_fondNull() As Boolean
            Return Me.IsNull(Me.tableAfficheur.couleur_fondColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcouleur_fondNull()
            Me(Me.tableAfficheur.couleur_fondColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ComparARow
        Inherits Global.System.Data.DataRow
        
        Private tableComparA As ComparADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComparA = CType(Me.Table,ComparADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Tableau() As String
            Get
                Return CType(Me(Me.tableComparA.Id_TableauColumn),String)
            End Get
            Set
                Me(Me.tableComparA.Id_TableauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Element() As String
            Get
                Return CType(Me(Me.tableComparA.Id_ElementColumn),String)
            End Get
            Set
                Me(Me.tableComparA.Id_ElementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_ordre() As String
            Get
                Try 
                    Return CType(Me(Me.tableComparA.num_ordreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur num_ordre (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComparA.num_ordreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Libelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableComparA.LibelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Libelle (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComparA.LibelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valeur_consigne() As String
            Get
                Try 
                    Return CType(Me(Me.tableComparA.Valeur_consigneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Valeur_consigne (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComparA.Valeur_consigneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_X() As String
            Get
                Try 
                    Return CType(Me(Me.tableComparA.Pos_XColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_X (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComparA.Pos_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Y() As String
            Get
                Try 
                    Return CType(Me(Me.tableComparA.Pos_YColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Pos_Y (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComparA.Pos_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valeur1() As String
            Get
                Try 
                    Return CType(Me(Me.tableComparA.Valeur1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Valeur1 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComparA.Valeur1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valeur2() As String
            Get
                Try 
                    Return CType(Me(Me.tableComparA.Valeur2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Valeur2 (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComparA.Valeur2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Constante() As String
            Get
                Try 
                    Return CType(Me(Me.tableComparA.ConstanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Constante (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComparA.ConstanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hysteresie() As String
            Get
                Try 
                    Return CType(Me(Me.tableComparA.HysteresieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Hysteresie (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComparA.HysteresieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sortie_inverse() As String
            Get
                Try 
                    Return CType(Me(Me.tableComparA.Sortie_inverseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error dans la valeur Sortie_inverse (colonne). Eventuellement valeur DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComparA.Sortie_inverseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnum_ordreNull() As Boolean
            Return Me.IsNull(Me.tableComparA.num_ordreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnum_ordreNull()
            Me(Me.tableComparA.num_ordreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLibelleNull() As Boolean
            Return Me.IsNull(Me.tableComparA.LibelleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLibelleNull()
            Me(Me.tableComparA.LibelleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValeur_consigneNull() As Boolean
            Return Me.IsNull(Me.tableComparA.Valeur_consigneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValeur_consigneNull()
            Me(Me.tableComparA.Valeur_consigneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_XNull() As Boolean
            Return Me.IsNull(Me.tableComparA.Pos_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_XNull()
            Me(Me.tableComparA.Pos_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_YNull() As Boolean
            Return Me.IsNull(Me.tableComparA.Pos_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_YNull()
            Me(Me.tableComparA.Pos_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValeur1Null() As Boolean
            Return Me.IsNull(Me.tableComparA.Valeur1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValeur1Null()
            Me(Me.tableComparA.Valeur1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValeur2Null() As Boolean
            Return Me.IsNull(Me.tableComparA.Valeur2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValeur2Null()
            Me(Me.tableComparA.Valeur2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConstanteNull() As Boolean
            Return Me.IsNull(Me.tableComparA.ConstanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConstanteNull()
            Me(Me.tableComparA.ConstanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHysteresieNull() As Boolean
            Return Me.IsNull(Me.tableComparA.HysteresieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHysteresieNull()
            Me(Me.tableComparA.HysteresieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortie_inverseNull() As Boolean
            Return Me.IsNull(Me.tableComparA.Sortie_inverseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortie_inverseNull()
            Me(Me.tableComparA.Sortie_inverseColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
