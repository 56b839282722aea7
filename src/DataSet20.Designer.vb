'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet20"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class DataSet20
    Inherits Global.System.Data.DataSet
    
    Private tableT_Alumnos As T_AlumnosDataTable
    
    Private tableT_Entregas As T_EntregasDataTable
    
    Private tableT_Inventario As T_InventarioDataTable
    
    Private tableT_Prestamos As T_PrestamosDataTable
    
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
            If (Not (ds.Tables("T_Alumnos")) Is Nothing) Then
                MyBase.Tables.Add(New T_AlumnosDataTable(ds.Tables("T_Alumnos")))
            End If
            If (Not (ds.Tables("T_Entregas")) Is Nothing) Then
                MyBase.Tables.Add(New T_EntregasDataTable(ds.Tables("T_Entregas")))
            End If
            If (Not (ds.Tables("T_Inventario")) Is Nothing) Then
                MyBase.Tables.Add(New T_InventarioDataTable(ds.Tables("T_Inventario")))
            End If
            If (Not (ds.Tables("T_Prestamos")) Is Nothing) Then
                MyBase.Tables.Add(New T_PrestamosDataTable(ds.Tables("T_Prestamos")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Alumnos() As T_AlumnosDataTable
        Get
            Return Me.tableT_Alumnos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Entregas() As T_EntregasDataTable
        Get
            Return Me.tableT_Entregas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Inventario() As T_InventarioDataTable
        Get
            Return Me.tableT_Inventario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Prestamos() As T_PrestamosDataTable
        Get
            Return Me.tableT_Prestamos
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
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
        Dim cln As DataSet20 = CType(MyBase.Clone,DataSet20)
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
            If (Not (ds.Tables("T_Alumnos")) Is Nothing) Then
                MyBase.Tables.Add(New T_AlumnosDataTable(ds.Tables("T_Alumnos")))
            End If
            If (Not (ds.Tables("T_Entregas")) Is Nothing) Then
                MyBase.Tables.Add(New T_EntregasDataTable(ds.Tables("T_Entregas")))
            End If
            If (Not (ds.Tables("T_Inventario")) Is Nothing) Then
                MyBase.Tables.Add(New T_InventarioDataTable(ds.Tables("T_Inventario")))
            End If
            If (Not (ds.Tables("T_Prestamos")) Is Nothing) Then
                MyBase.Tables.Add(New T_PrestamosDataTable(ds.Tables("T_Prestamos")))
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
        Me.tableT_Alumnos = CType(MyBase.Tables("T_Alumnos"),T_AlumnosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Alumnos) Is Nothing) Then
                Me.tableT_Alumnos.InitVars
            End If
        End If
        Me.tableT_Entregas = CType(MyBase.Tables("T_Entregas"),T_EntregasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Entregas) Is Nothing) Then
                Me.tableT_Entregas.InitVars
            End If
        End If
        Me.tableT_Inventario = CType(MyBase.Tables("T_Inventario"),T_InventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Inventario) Is Nothing) Then
                Me.tableT_Inventario.InitVars
            End If
        End If
        Me.tableT_Prestamos = CType(MyBase.Tables("T_Prestamos"),T_PrestamosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Prestamos) Is Nothing) Then
                Me.tableT_Prestamos.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet20"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet20.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_Alumnos = New T_AlumnosDataTable()
        MyBase.Tables.Add(Me.tableT_Alumnos)
        Me.tableT_Entregas = New T_EntregasDataTable()
        MyBase.Tables.Add(Me.tableT_Entregas)
        Me.tableT_Inventario = New T_InventarioDataTable()
        MyBase.Tables.Add(Me.tableT_Inventario)
        Me.tableT_Prestamos = New T_PrestamosDataTable()
        MyBase.Tables.Add(Me.tableT_Prestamos)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT_Alumnos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT_Entregas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT_Inventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT_Prestamos() As Boolean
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
        Dim ds As DataSet20 = New DataSet20()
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
    Public Delegate Sub T_AlumnosRowChangeEventHandler(ByVal sender As Object, ByVal e As T_AlumnosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub T_EntregasRowChangeEventHandler(ByVal sender As Object, ByVal e As T_EntregasRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub T_InventarioRowChangeEventHandler(ByVal sender As Object, ByVal e As T_InventarioRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub T_PrestamosRowChangeEventHandler(ByVal sender As Object, ByVal e As T_PrestamosRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_AlumnosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNo_Registro As Global.System.Data.DataColumn
        
        Private columnAnio_Electivo As Global.System.Data.DataColumn
        
        Private columnNombre_del_Alumno As Global.System.Data.DataColumn
        
        Private columnRNE_del_Alumno As Global.System.Data.DataColumn
        
        Private columnModalidad As Global.System.Data.DataColumn
        
        Private columnCurso As Global.System.Data.DataColumn
        
        Private columnSeccion As Global.System.Data.DataColumn
        
        Private columnRegistrado_por As Global.System.Data.DataColumn
        
        Private columnFecha_de_Registro As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Alumnos"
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
        Public ReadOnly Property No_RegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Registro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Anio_ElectivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnio_Electivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nombre_del_AlumnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_del_Alumno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RNE_del_AlumnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRNE_del_Alumno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModalidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CursoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Registrado_porColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrado_por
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fecha_de_RegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_de_Registro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_AlumnosRow
            Get
                Return CType(Me.Rows(index),T_AlumnosRow)
            End Get
        End Property
        
        Public Event T_AlumnosRowChanging As T_AlumnosRowChangeEventHandler
        
        Public Event T_AlumnosRowChanged As T_AlumnosRowChangeEventHandler
        
        Public Event T_AlumnosRowDeleting As T_AlumnosRowChangeEventHandler
        
        Public Event T_AlumnosRowDeleted As T_AlumnosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddT_AlumnosRow(ByVal row As T_AlumnosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddT_AlumnosRow(ByVal Anio_Electivo As String, ByVal Nombre_del_Alumno As String, ByVal RNE_del_Alumno As String, ByVal Modalidad As String, ByVal Curso As String, ByVal Seccion As String, ByVal Registrado_por As String, ByVal Fecha_de_Registro As String) As T_AlumnosRow
            Dim rowT_AlumnosRow As T_AlumnosRow = CType(Me.NewRow,T_AlumnosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Anio_Electivo, Nombre_del_Alumno, RNE_del_Alumno, Modalidad, Curso, Seccion, Registrado_por, Fecha_de_Registro}
            rowT_AlumnosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_AlumnosRow)
            Return rowT_AlumnosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNo_Registro(ByVal No_Registro As Integer) As T_AlumnosRow
            Return CType(Me.Rows.Find(New Object() {No_Registro}),T_AlumnosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_AlumnosDataTable = CType(MyBase.Clone,T_AlumnosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_AlumnosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNo_Registro = MyBase.Columns("No_Registro")
            Me.columnAnio_Electivo = MyBase.Columns("Anio_Electivo")
            Me.columnNombre_del_Alumno = MyBase.Columns("Nombre_del_Alumno")
            Me.columnRNE_del_Alumno = MyBase.Columns("RNE_del_Alumno")
            Me.columnModalidad = MyBase.Columns("Modalidad")
            Me.columnCurso = MyBase.Columns("Curso")
            Me.columnSeccion = MyBase.Columns("Seccion")
            Me.columnRegistrado_por = MyBase.Columns("Registrado_por")
            Me.columnFecha_de_Registro = MyBase.Columns("Fecha_de_Registro")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNo_Registro = New Global.System.Data.DataColumn("No_Registro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Registro)
            Me.columnAnio_Electivo = New Global.System.Data.DataColumn("Anio_Electivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnio_Electivo)
            Me.columnNombre_del_Alumno = New Global.System.Data.DataColumn("Nombre_del_Alumno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_del_Alumno)
            Me.columnRNE_del_Alumno = New Global.System.Data.DataColumn("RNE_del_Alumno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRNE_del_Alumno)
            Me.columnModalidad = New Global.System.Data.DataColumn("Modalidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModalidad)
            Me.columnCurso = New Global.System.Data.DataColumn("Curso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurso)
            Me.columnSeccion = New Global.System.Data.DataColumn("Seccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeccion)
            Me.columnRegistrado_por = New Global.System.Data.DataColumn("Registrado_por", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrado_por)
            Me.columnFecha_de_Registro = New Global.System.Data.DataColumn("Fecha_de_Registro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_de_Registro)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNo_Registro}, true))
            Me.columnNo_Registro.AutoIncrement = true
            Me.columnNo_Registro.AllowDBNull = false
            Me.columnNo_Registro.ReadOnly = true
            Me.columnNo_Registro.Unique = true
            Me.columnAnio_Electivo.MaxLength = 255
            Me.columnNombre_del_Alumno.MaxLength = 255
            Me.columnRNE_del_Alumno.MaxLength = 255
            Me.columnModalidad.MaxLength = 255
            Me.columnCurso.MaxLength = 255
            Me.columnSeccion.MaxLength = 255
            Me.columnRegistrado_por.MaxLength = 255
            Me.columnFecha_de_Registro.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewT_AlumnosRow() As T_AlumnosRow
            Return CType(Me.NewRow,T_AlumnosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_AlumnosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_AlumnosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_AlumnosRowChanged(Me, New T_AlumnosRowChangeEvent(CType(e.Row,T_AlumnosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_AlumnosRowChanging(Me, New T_AlumnosRowChangeEvent(CType(e.Row,T_AlumnosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_AlumnosRowDeleted(Me, New T_AlumnosRowChangeEvent(CType(e.Row,T_AlumnosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_AlumnosRowDeleting(Me, New T_AlumnosRowChangeEvent(CType(e.Row,T_AlumnosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveT_AlumnosRow(ByVal row As T_AlumnosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet20 = New DataSet20()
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
            attribute2.FixedValue = "T_AlumnosDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_EntregasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNo_Entrega As Global.System.Data.DataColumn
        
        Private columnAnio_Electivo As Global.System.Data.DataColumn
        
        Private columnNombre_del_Alumno As Global.System.Data.DataColumn
        
        Private columnModalidad As Global.System.Data.DataColumn
        
        Private columnCurso As Global.System.Data.DataColumn
        
        Private columnSeccion As Global.System.Data.DataColumn
        
        Private columnRNE_del_Alumno As Global.System.Data.DataColumn
        
        Private columnCodigo_del_Libro As Global.System.Data.DataColumn
        
        Private columnNombre_del_Libro As Global.System.Data.DataColumn
        
        Private columnNombre_del_Autor As Global.System.Data.DataColumn
        
        Private columnEditorial As Global.System.Data.DataColumn
        
        Private columnMateria As Global.System.Data.DataColumn
        
        Private columnRecibido_por As Global.System.Data.DataColumn
        
        Private columnFecha_de_Entrega As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Entregas"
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
        Public ReadOnly Property No_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Entrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Anio_ElectivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnio_Electivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nombre_del_AlumnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_del_Alumno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModalidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CursoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RNE_del_AlumnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRNE_del_Alumno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codigo_del_LibroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_del_Libro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nombre_del_LibroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_del_Libro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nombre_del_AutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_del_Autor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditorialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditorial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MateriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMateria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Recibido_porColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibido_por
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fecha_de_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_de_Entrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_EntregasRow
            Get
                Return CType(Me.Rows(index),T_EntregasRow)
            End Get
        End Property
        
        Public Event T_EntregasRowChanging As T_EntregasRowChangeEventHandler
        
        Public Event T_EntregasRowChanged As T_EntregasRowChangeEventHandler
        
        Public Event T_EntregasRowDeleting As T_EntregasRowChangeEventHandler
        
        Public Event T_EntregasRowDeleted As T_EntregasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddT_EntregasRow(ByVal row As T_EntregasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddT_EntregasRow(ByVal Anio_Electivo As String, ByVal Nombre_del_Alumno As String, ByVal Modalidad As String, ByVal Curso As String, ByVal Seccion As String, ByVal RNE_del_Alumno As String, ByVal Codigo_del_Libro As String, ByVal Nombre_del_Libro As String, ByVal Nombre_del_Autor As String, ByVal Editorial As String, ByVal Materia As String, ByVal Recibido_por As String, ByVal Fecha_de_Entrega As String) As T_EntregasRow
            Dim rowT_EntregasRow As T_EntregasRow = CType(Me.NewRow,T_EntregasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Anio_Electivo, Nombre_del_Alumno, Modalidad, Curso, Seccion, RNE_del_Alumno, Codigo_del_Libro, Nombre_del_Libro, Nombre_del_Autor, Editorial, Materia, Recibido_por, Fecha_de_Entrega}
            rowT_EntregasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_EntregasRow)
            Return rowT_EntregasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNo_Entrega(ByVal No_Entrega As Integer) As T_EntregasRow
            Return CType(Me.Rows.Find(New Object() {No_Entrega}),T_EntregasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_EntregasDataTable = CType(MyBase.Clone,T_EntregasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_EntregasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNo_Entrega = MyBase.Columns("No_Entrega")
            Me.columnAnio_Electivo = MyBase.Columns("Anio_Electivo")
            Me.columnNombre_del_Alumno = MyBase.Columns("Nombre_del_Alumno")
            Me.columnModalidad = MyBase.Columns("Modalidad")
            Me.columnCurso = MyBase.Columns("Curso")
            Me.columnSeccion = MyBase.Columns("Seccion")
            Me.columnRNE_del_Alumno = MyBase.Columns("RNE_del_Alumno")
            Me.columnCodigo_del_Libro = MyBase.Columns("Codigo_del_Libro")
            Me.columnNombre_del_Libro = MyBase.Columns("Nombre_del_Libro")
            Me.columnNombre_del_Autor = MyBase.Columns("Nombre_del_Autor")
            Me.columnEditorial = MyBase.Columns("Editorial")
            Me.columnMateria = MyBase.Columns("Materia")
            Me.columnRecibido_por = MyBase.Columns("Recibido_por")
            Me.columnFecha_de_Entrega = MyBase.Columns("Fecha_de_Entrega")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNo_Entrega = New Global.System.Data.DataColumn("No_Entrega", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Entrega)
            Me.columnAnio_Electivo = New Global.System.Data.DataColumn("Anio_Electivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnio_Electivo)
            Me.columnNombre_del_Alumno = New Global.System.Data.DataColumn("Nombre_del_Alumno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_del_Alumno)
            Me.columnModalidad = New Global.System.Data.DataColumn("Modalidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModalidad)
            Me.columnCurso = New Global.System.Data.DataColumn("Curso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurso)
            Me.columnSeccion = New Global.System.Data.DataColumn("Seccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeccion)
            Me.columnRNE_del_Alumno = New Global.System.Data.DataColumn("RNE_del_Alumno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRNE_del_Alumno)
            Me.columnCodigo_del_Libro = New Global.System.Data.DataColumn("Codigo_del_Libro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_del_Libro)
            Me.columnNombre_del_Libro = New Global.System.Data.DataColumn("Nombre_del_Libro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_del_Libro)
            Me.columnNombre_del_Autor = New Global.System.Data.DataColumn("Nombre_del_Autor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_del_Autor)
            Me.columnEditorial = New Global.System.Data.DataColumn("Editorial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditorial)
            Me.columnMateria = New Global.System.Data.DataColumn("Materia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMateria)
            Me.columnRecibido_por = New Global.System.Data.DataColumn("Recibido_por", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibido_por)
            Me.columnFecha_de_Entrega = New Global.System.Data.DataColumn("Fecha_de_Entrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_de_Entrega)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNo_Entrega}, true))
            Me.columnNo_Entrega.AutoIncrement = true
            Me.columnNo_Entrega.AllowDBNull = false
            Me.columnNo_Entrega.ReadOnly = true
            Me.columnNo_Entrega.Unique = true
            Me.columnAnio_Electivo.MaxLength = 255
            Me.columnNombre_del_Alumno.MaxLength = 255
            Me.columnModalidad.MaxLength = 255
            Me.columnCurso.MaxLength = 255
            Me.columnSeccion.MaxLength = 255
            Me.columnRNE_del_Alumno.MaxLength = 255
            Me.columnCodigo_del_Libro.MaxLength = 255
            Me.columnNombre_del_Libro.MaxLength = 255
            Me.columnNombre_del_Autor.MaxLength = 255
            Me.columnEditorial.MaxLength = 255
            Me.columnMateria.MaxLength = 255
            Me.columnRecibido_por.MaxLength = 255
            Me.columnFecha_de_Entrega.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewT_EntregasRow() As T_EntregasRow
            Return CType(Me.NewRow,T_EntregasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_EntregasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_EntregasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_EntregasRowChanged(Me, New T_EntregasRowChangeEvent(CType(e.Row,T_EntregasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_EntregasRowChanging(Me, New T_EntregasRowChangeEvent(CType(e.Row,T_EntregasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_EntregasRowDeleted(Me, New T_EntregasRowChangeEvent(CType(e.Row,T_EntregasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_EntregasRowDeleting(Me, New T_EntregasRowChangeEvent(CType(e.Row,T_EntregasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveT_EntregasRow(ByVal row As T_EntregasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet20 = New DataSet20()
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
            attribute2.FixedValue = "T_EntregasDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_InventarioDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNo_Registro As Global.System.Data.DataColumn
        
        Private columnAnio_Electivo As Global.System.Data.DataColumn
        
        Private columnNombre_del_Libro As Global.System.Data.DataColumn
        
        Private columnNombre_del_Autor As Global.System.Data.DataColumn
        
        Private columnEditorial As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnMateria As Global.System.Data.DataColumn
        
        Private columnCodigo_del_Libro As Global.System.Data.DataColumn
        
        Private columnModalidad As Global.System.Data.DataColumn
        
        Private columnCurso As Global.System.Data.DataColumn
        
        Private columnSeccion As Global.System.Data.DataColumn
        
        Private columnRegistrado_por As Global.System.Data.DataColumn
        
        Private columnFecha_de_Registro As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Inventario"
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
        Public ReadOnly Property No_RegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Registro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Anio_ElectivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnio_Electivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nombre_del_LibroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_del_Libro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nombre_del_AutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_del_Autor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditorialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditorial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MateriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMateria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codigo_del_LibroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_del_Libro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModalidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CursoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Registrado_porColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrado_por
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fecha_de_RegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_de_Registro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_InventarioRow
            Get
                Return CType(Me.Rows(index),T_InventarioRow)
            End Get
        End Property
        
        Public Event T_InventarioRowChanging As T_InventarioRowChangeEventHandler
        
        Public Event T_InventarioRowChanged As T_InventarioRowChangeEventHandler
        
        Public Event T_InventarioRowDeleting As T_InventarioRowChangeEventHandler
        
        Public Event T_InventarioRowDeleted As T_InventarioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddT_InventarioRow(ByVal row As T_InventarioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddT_InventarioRow(ByVal Anio_Electivo As String, ByVal Nombre_del_Libro As String, ByVal Nombre_del_Autor As String, ByVal Editorial As String, ByVal Cantidad As String, ByVal Materia As String, ByVal Codigo_del_Libro As String, ByVal Modalidad As String, ByVal Curso As String, ByVal Seccion As String, ByVal Registrado_por As String, ByVal Fecha_de_Registro As String) As T_InventarioRow
            Dim rowT_InventarioRow As T_InventarioRow = CType(Me.NewRow,T_InventarioRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Anio_Electivo, Nombre_del_Libro, Nombre_del_Autor, Editorial, Cantidad, Materia, Codigo_del_Libro, Modalidad, Curso, Seccion, Registrado_por, Fecha_de_Registro}
            rowT_InventarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_InventarioRow)
            Return rowT_InventarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNo_Registro(ByVal No_Registro As Integer) As T_InventarioRow
            Return CType(Me.Rows.Find(New Object() {No_Registro}),T_InventarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_InventarioDataTable = CType(MyBase.Clone,T_InventarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_InventarioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNo_Registro = MyBase.Columns("No_Registro")
            Me.columnAnio_Electivo = MyBase.Columns("Anio_Electivo")
            Me.columnNombre_del_Libro = MyBase.Columns("Nombre_del_Libro")
            Me.columnNombre_del_Autor = MyBase.Columns("Nombre_del_Autor")
            Me.columnEditorial = MyBase.Columns("Editorial")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnMateria = MyBase.Columns("Materia")
            Me.columnCodigo_del_Libro = MyBase.Columns("Codigo_del_Libro")
            Me.columnModalidad = MyBase.Columns("Modalidad")
            Me.columnCurso = MyBase.Columns("Curso")
            Me.columnSeccion = MyBase.Columns("Seccion")
            Me.columnRegistrado_por = MyBase.Columns("Registrado_por")
            Me.columnFecha_de_Registro = MyBase.Columns("Fecha_de_Registro")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNo_Registro = New Global.System.Data.DataColumn("No_Registro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Registro)
            Me.columnAnio_Electivo = New Global.System.Data.DataColumn("Anio_Electivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnio_Electivo)
            Me.columnNombre_del_Libro = New Global.System.Data.DataColumn("Nombre_del_Libro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_del_Libro)
            Me.columnNombre_del_Autor = New Global.System.Data.DataColumn("Nombre_del_Autor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_del_Autor)
            Me.columnEditorial = New Global.System.Data.DataColumn("Editorial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditorial)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnMateria = New Global.System.Data.DataColumn("Materia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMateria)
            Me.columnCodigo_del_Libro = New Global.System.Data.DataColumn("Codigo_del_Libro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_del_Libro)
            Me.columnModalidad = New Global.System.Data.DataColumn("Modalidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModalidad)
            Me.columnCurso = New Global.System.Data.DataColumn("Curso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurso)
            Me.columnSeccion = New Global.System.Data.DataColumn("Seccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeccion)
            Me.columnRegistrado_por = New Global.System.Data.DataColumn("Registrado_por", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrado_por)
            Me.columnFecha_de_Registro = New Global.System.Data.DataColumn("Fecha_de_Registro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_de_Registro)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNo_Registro}, true))
            Me.columnNo_Registro.AutoIncrement = true
            Me.columnNo_Registro.AllowDBNull = false
            Me.columnNo_Registro.ReadOnly = true
            Me.columnNo_Registro.Unique = true
            Me.columnAnio_Electivo.MaxLength = 255
            Me.columnNombre_del_Libro.MaxLength = 255
            Me.columnNombre_del_Autor.MaxLength = 255
            Me.columnEditorial.MaxLength = 255
            Me.columnCantidad.MaxLength = 255
            Me.columnMateria.MaxLength = 255
            Me.columnCodigo_del_Libro.MaxLength = 255
            Me.columnModalidad.MaxLength = 255
            Me.columnCurso.MaxLength = 255
            Me.columnSeccion.MaxLength = 255
            Me.columnRegistrado_por.MaxLength = 255
            Me.columnFecha_de_Registro.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewT_InventarioRow() As T_InventarioRow
            Return CType(Me.NewRow,T_InventarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_InventarioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_InventarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_InventarioRowChanged(Me, New T_InventarioRowChangeEvent(CType(e.Row,T_InventarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_InventarioRowChanging(Me, New T_InventarioRowChangeEvent(CType(e.Row,T_InventarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_InventarioRowDeleted(Me, New T_InventarioRowChangeEvent(CType(e.Row,T_InventarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_InventarioRowDeleting(Me, New T_InventarioRowChangeEvent(CType(e.Row,T_InventarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveT_InventarioRow(ByVal row As T_InventarioRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet20 = New DataSet20()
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
            attribute2.FixedValue = "T_InventarioDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_PrestamosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNo_Prestamo As Global.System.Data.DataColumn
        
        Private columnAnio_Electivo As Global.System.Data.DataColumn
        
        Private columnNombre_del_Alumno As Global.System.Data.DataColumn
        
        Private columnRNE_del_Alumno As Global.System.Data.DataColumn
        
        Private columnModalidad As Global.System.Data.DataColumn
        
        Private columnCurso As Global.System.Data.DataColumn
        
        Private columnSeccion As Global.System.Data.DataColumn
        
        Private columnCodigo_del_Libro As Global.System.Data.DataColumn
        
        Private columnNombre_del_Libro As Global.System.Data.DataColumn
        
        Private columnNombre_del_Autor As Global.System.Data.DataColumn
        
        Private columnEditorial As Global.System.Data.DataColumn
        
        Private columnMateria As Global.System.Data.DataColumn
        
        Private columnEntregado_por As Global.System.Data.DataColumn
        
        Private columnFecha_de_Prestamo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Prestamos"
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
        Public ReadOnly Property No_PrestamoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Prestamo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Anio_ElectivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnio_Electivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nombre_del_AlumnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_del_Alumno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RNE_del_AlumnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRNE_del_Alumno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModalidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CursoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codigo_del_LibroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_del_Libro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nombre_del_LibroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_del_Libro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nombre_del_AutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_del_Autor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditorialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditorial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MateriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMateria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Entregado_porColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntregado_por
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fecha_de_PrestamoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_de_Prestamo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_PrestamosRow
            Get
                Return CType(Me.Rows(index),T_PrestamosRow)
            End Get
        End Property
        
        Public Event T_PrestamosRowChanging As T_PrestamosRowChangeEventHandler
        
        Public Event T_PrestamosRowChanged As T_PrestamosRowChangeEventHandler
        
        Public Event T_PrestamosRowDeleting As T_PrestamosRowChangeEventHandler
        
        Public Event T_PrestamosRowDeleted As T_PrestamosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddT_PrestamosRow(ByVal row As T_PrestamosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddT_PrestamosRow(ByVal Anio_Electivo As String, ByVal Nombre_del_Alumno As String, ByVal RNE_del_Alumno As String, ByVal Modalidad As String, ByVal Curso As String, ByVal Seccion As String, ByVal Codigo_del_Libro As String, ByVal Nombre_del_Libro As String, ByVal Nombre_del_Autor As String, ByVal Editorial As String, ByVal Materia As String, ByVal Entregado_por As String, ByVal Fecha_de_Prestamo As String) As T_PrestamosRow
            Dim rowT_PrestamosRow As T_PrestamosRow = CType(Me.NewRow,T_PrestamosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Anio_Electivo, Nombre_del_Alumno, RNE_del_Alumno, Modalidad, Curso, Seccion, Codigo_del_Libro, Nombre_del_Libro, Nombre_del_Autor, Editorial, Materia, Entregado_por, Fecha_de_Prestamo}
            rowT_PrestamosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_PrestamosRow)
            Return rowT_PrestamosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNo_Prestamo(ByVal No_Prestamo As Integer) As T_PrestamosRow
            Return CType(Me.Rows.Find(New Object() {No_Prestamo}),T_PrestamosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_PrestamosDataTable = CType(MyBase.Clone,T_PrestamosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_PrestamosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNo_Prestamo = MyBase.Columns("No_Prestamo")
            Me.columnAnio_Electivo = MyBase.Columns("Anio_Electivo")
            Me.columnNombre_del_Alumno = MyBase.Columns("Nombre_del_Alumno")
            Me.columnRNE_del_Alumno = MyBase.Columns("RNE_del_Alumno")
            Me.columnModalidad = MyBase.Columns("Modalidad")
            Me.columnCurso = MyBase.Columns("Curso")
            Me.columnSeccion = MyBase.Columns("Seccion")
            Me.columnCodigo_del_Libro = MyBase.Columns("Codigo_del_Libro")
            Me.columnNombre_del_Libro = MyBase.Columns("Nombre_del_Libro")
            Me.columnNombre_del_Autor = MyBase.Columns("Nombre_del_Autor")
            Me.columnEditorial = MyBase.Columns("Editorial")
            Me.columnMateria = MyBase.Columns("Materia")
            Me.columnEntregado_por = MyBase.Columns("Entregado_por")
            Me.columnFecha_de_Prestamo = MyBase.Columns("Fecha_de_Prestamo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNo_Prestamo = New Global.System.Data.DataColumn("No_Prestamo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Prestamo)
            Me.columnAnio_Electivo = New Global.System.Data.DataColumn("Anio_Electivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnio_Electivo)
            Me.columnNombre_del_Alumno = New Global.System.Data.DataColumn("Nombre_del_Alumno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_del_Alumno)
            Me.columnRNE_del_Alumno = New Global.System.Data.DataColumn("RNE_del_Alumno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRNE_del_Alumno)
            Me.columnModalidad = New Global.System.Data.DataColumn("Modalidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModalidad)
            Me.columnCurso = New Global.System.Data.DataColumn("Curso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurso)
            Me.columnSeccion = New Global.System.Data.DataColumn("Seccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeccion)
            Me.columnCodigo_del_Libro = New Global.System.Data.DataColumn("Codigo_del_Libro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_del_Libro)
            Me.columnNombre_del_Libro = New Global.System.Data.DataColumn("Nombre_del_Libro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_del_Libro)
            Me.columnNombre_del_Autor = New Global.System.Data.DataColumn("Nombre_del_Autor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_del_Autor)
            Me.columnEditorial = New Global.System.Data.DataColumn("Editorial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditorial)
            Me.columnMateria = New Global.System.Data.DataColumn("Materia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMateria)
            Me.columnEntregado_por = New Global.System.Data.DataColumn("Entregado_por", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntregado_por)
            Me.columnFecha_de_Prestamo = New Global.System.Data.DataColumn("Fecha_de_Prestamo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_de_Prestamo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNo_Prestamo}, true))
            Me.columnNo_Prestamo.AutoIncrement = true
            Me.columnNo_Prestamo.AllowDBNull = false
            Me.columnNo_Prestamo.ReadOnly = true
            Me.columnNo_Prestamo.Unique = true
            Me.columnAnio_Electivo.MaxLength = 255
            Me.columnNombre_del_Alumno.MaxLength = 255
            Me.columnRNE_del_Alumno.MaxLength = 255
            Me.columnModalidad.MaxLength = 255
            Me.columnCurso.MaxLength = 255
            Me.columnSeccion.MaxLength = 255
            Me.columnCodigo_del_Libro.MaxLength = 255
            Me.columnNombre_del_Libro.MaxLength = 255
            Me.columnNombre_del_Autor.MaxLength = 255
            Me.columnEditorial.MaxLength = 255
            Me.columnMateria.MaxLength = 255
            Me.columnEntregado_por.MaxLength = 255
            Me.columnFecha_de_Prestamo.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewT_PrestamosRow() As T_PrestamosRow
            Return CType(Me.NewRow,T_PrestamosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_PrestamosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_PrestamosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_PrestamosRowChanged(Me, New T_PrestamosRowChangeEvent(CType(e.Row,T_PrestamosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_PrestamosRowChanging(Me, New T_PrestamosRowChangeEvent(CType(e.Row,T_PrestamosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_PrestamosRowDeleted(Me, New T_PrestamosRowChangeEvent(CType(e.Row,T_PrestamosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_PrestamosRowDeleting(Me, New T_PrestamosRowChangeEvent(CType(e.Row,T_PrestamosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveT_PrestamosRow(ByVal row As T_PrestamosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet20 = New DataSet20()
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
            attribute2.FixedValue = "T_PrestamosDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_AlumnosRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Alumnos As T_AlumnosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Alumnos = CType(Me.Table,T_AlumnosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No_Registro() As Integer
            Get
                Return CType(Me(Me.tableT_Alumnos.No_RegistroColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Alumnos.No_RegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anio_Electivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Alumnos.Anio_ElectivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anio_Electivo' in table 'T_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Alumnos.Anio_ElectivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_del_Alumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Alumnos.Nombre_del_AlumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_del_Alumno' in table 'T_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Alumnos.Nombre_del_AlumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RNE_del_Alumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Alumnos.RNE_del_AlumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RNE_del_Alumno' in table 'T_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Alumnos.RNE_del_AlumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modalidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Alumnos.ModalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modalidad' in table 'T_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Alumnos.ModalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Curso() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Alumnos.CursoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Curso' in table 'T_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Alumnos.CursoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Alumnos.SeccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seccion' in table 'T_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Alumnos.SeccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Registrado_por() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Alumnos.Registrado_porColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registrado_por' in table 'T_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Alumnos.Registrado_porColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha_de_Registro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Alumnos.Fecha_de_RegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_de_Registro' in table 'T_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Alumnos.Fecha_de_RegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnio_ElectivoNull() As Boolean
            Return Me.IsNull(Me.tableT_Alumnos.Anio_ElectivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnio_ElectivoNull()
            Me(Me.tableT_Alumnos.Anio_ElectivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_del_AlumnoNull() As Boolean
            Return Me.IsNull(Me.tableT_Alumnos.Nombre_del_AlumnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_del_AlumnoNull()
            Me(Me.tableT_Alumnos.Nombre_del_AlumnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRNE_del_AlumnoNull() As Boolean
            Return Me.IsNull(Me.tableT_Alumnos.RNE_del_AlumnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRNE_del_AlumnoNull()
            Me(Me.tableT_Alumnos.RNE_del_AlumnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModalidadNull() As Boolean
            Return Me.IsNull(Me.tableT_Alumnos.ModalidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModalidadNull()
            Me(Me.tableT_Alumnos.ModalidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCursoNull() As Boolean
            Return Me.IsNull(Me.tableT_Alumnos.CursoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCursoNull()
            Me(Me.tableT_Alumnos.CursoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeccionNull() As Boolean
            Return Me.IsNull(Me.tableT_Alumnos.SeccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeccionNull()
            Me(Me.tableT_Alumnos.SeccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegistrado_porNull() As Boolean
            Return Me.IsNull(Me.tableT_Alumnos.Registrado_porColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegistrado_porNull()
            Me(Me.tableT_Alumnos.Registrado_porColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFecha_de_RegistroNull() As Boolean
            Return Me.IsNull(Me.tableT_Alumnos.Fecha_de_RegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFecha_de_RegistroNull()
            Me(Me.tableT_Alumnos.Fecha_de_RegistroColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_EntregasRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Entregas As T_EntregasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Entregas = CType(Me.Table,T_EntregasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No_Entrega() As Integer
            Get
                Return CType(Me(Me.tableT_Entregas.No_EntregaColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Entregas.No_EntregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anio_Electivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Entregas.Anio_ElectivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anio_Electivo' in table 'T_Entregas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Entregas.Anio_ElectivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_del_Alumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Entregas.Nombre_del_AlumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_del_Alumno' in table 'T_Entregas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Entregas.Nombre_del_AlumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modalidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Entregas.ModalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modalidad' in table 'T_Entregas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Entregas.ModalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Curso() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Entregas.CursoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Curso' in table 'T_Entregas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Entregas.CursoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Entregas.SeccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seccion' in table 'T_Entregas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Entregas.SeccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RNE_del_Alumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Entregas.RNE_del_AlumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RNE_del_Alumno' in table 'T_Entregas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Entregas.RNE_del_AlumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_del_Libro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Entregas.Codigo_del_LibroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_del_Libro' in table 'T_Entregas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Entregas.Codigo_del_LibroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_del_Libro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Entregas.Nombre_del_LibroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_del_Libro' in table 'T_Entregas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Entregas.Nombre_del_LibroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_del_Autor() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Entregas.Nombre_del_AutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_del_Autor' in table 'T_Entregas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Entregas.Nombre_del_AutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Editorial() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Entregas.EditorialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Editorial' in table 'T_Entregas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Entregas.EditorialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Materia() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Entregas.MateriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Materia' in table 'T_Entregas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Entregas.MateriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Recibido_por() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Entregas.Recibido_porColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibido_por' in table 'T_Entregas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Entregas.Recibido_porColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha_de_Entrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Entregas.Fecha_de_EntregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_de_Entrega' in table 'T_Entregas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Entregas.Fecha_de_EntregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnio_ElectivoNull() As Boolean
            Return Me.IsNull(Me.tableT_Entregas.Anio_ElectivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnio_ElectivoNull()
            Me(Me.tableT_Entregas.Anio_ElectivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_del_AlumnoNull() As Boolean
            Return Me.IsNull(Me.tableT_Entregas.Nombre_del_AlumnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_del_AlumnoNull()
            Me(Me.tableT_Entregas.Nombre_del_AlumnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModalidadNull() As Boolean
            Return Me.IsNull(Me.tableT_Entregas.ModalidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModalidadNull()
            Me(Me.tableT_Entregas.ModalidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCursoNull() As Boolean
            Return Me.IsNull(Me.tableT_Entregas.CursoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCursoNull()
            Me(Me.tableT_Entregas.CursoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeccionNull() As Boolean
            Return Me.IsNull(Me.tableT_Entregas.SeccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeccionNull()
            Me(Me.tableT_Entregas.SeccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRNE_del_AlumnoNull() As Boolean
            Return Me.IsNull(Me.tableT_Entregas.RNE_del_AlumnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRNE_del_AlumnoNull()
            Me(Me.tableT_Entregas.RNE_del_AlumnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigo_del_LibroNull() As Boolean
            Return Me.IsNull(Me.tableT_Entregas.Codigo_del_LibroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigo_del_LibroNull()
            Me(Me.tableT_Entregas.Codigo_del_LibroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_del_LibroNull() As Boolean
            Return Me.IsNull(Me.tableT_Entregas.Nombre_del_LibroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_del_LibroNull()
            Me(Me.tableT_Entregas.Nombre_del_LibroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_del_AutorNull() As Boolean
            Return Me.IsNull(Me.tableT_Entregas.Nombre_del_AutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_del_AutorNull()
            Me(Me.tableT_Entregas.Nombre_del_AutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditorialNull() As Boolean
            Return Me.IsNull(Me.tableT_Entregas.EditorialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditorialNull()
            Me(Me.tableT_Entregas.EditorialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMateriaNull() As Boolean
            Return Me.IsNull(Me.tableT_Entregas.MateriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMateriaNull()
            Me(Me.tableT_Entregas.MateriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecibido_porNull() As Boolean
            Return Me.IsNull(Me.tableT_Entregas.Recibido_porColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecibido_porNull()
            Me(Me.tableT_Entregas.Recibido_porColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFecha_de_EntregaNull() As Boolean
            Return Me.IsNull(Me.tableT_Entregas.Fecha_de_EntregaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFecha_de_EntregaNull()
            Me(Me.tableT_Entregas.Fecha_de_EntregaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_InventarioRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Inventario As T_InventarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Inventario = CType(Me.Table,T_InventarioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No_Registro() As Integer
            Get
                Return CType(Me(Me.tableT_Inventario.No_RegistroColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Inventario.No_RegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anio_Electivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Inventario.Anio_ElectivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anio_Electivo' in table 'T_Inventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Inventario.Anio_ElectivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_del_Libro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Inventario.Nombre_del_LibroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_del_Libro' in table 'T_Inventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Inventario.Nombre_del_LibroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_del_Autor() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Inventario.Nombre_del_AutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_del_Autor' in table 'T_Inventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Inventario.Nombre_del_AutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Editorial() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Inventario.EditorialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Editorial' in table 'T_Inventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Inventario.EditorialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Inventario.CantidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad' in table 'T_Inventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Inventario.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Materia() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Inventario.MateriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Materia' in table 'T_Inventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Inventario.MateriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_del_Libro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Inventario.Codigo_del_LibroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_del_Libro' in table 'T_Inventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Inventario.Codigo_del_LibroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modalidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Inventario.ModalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modalidad' in table 'T_Inventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Inventario.ModalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Curso() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Inventario.CursoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Curso' in table 'T_Inventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Inventario.CursoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Inventario.SeccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seccion' in table 'T_Inventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Inventario.SeccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Registrado_por() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Inventario.Registrado_porColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registrado_por' in table 'T_Inventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Inventario.Registrado_porColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha_de_Registro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Inventario.Fecha_de_RegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_de_Registro' in table 'T_Inventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Inventario.Fecha_de_RegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnio_ElectivoNull() As Boolean
            Return Me.IsNull(Me.tableT_Inventario.Anio_ElectivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnio_ElectivoNull()
            Me(Me.tableT_Inventario.Anio_ElectivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_del_LibroNull() As Boolean
            Return Me.IsNull(Me.tableT_Inventario.Nombre_del_LibroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_del_LibroNull()
            Me(Me.tableT_Inventario.Nombre_del_LibroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_del_AutorNull() As Boolean
            Return Me.IsNull(Me.tableT_Inventario.Nombre_del_AutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_del_AutorNull()
            Me(Me.tableT_Inventario.Nombre_del_AutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditorialNull() As Boolean
            Return Me.IsNull(Me.tableT_Inventario.EditorialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditorialNull()
            Me(Me.tableT_Inventario.EditorialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadNull() As Boolean
            Return Me.IsNull(Me.tableT_Inventario.CantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadNull()
            Me(Me.tableT_Inventario.CantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMateriaNull() As Boolean
            Return Me.IsNull(Me.tableT_Inventario.MateriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMateriaNull()
            Me(Me.tableT_Inventario.MateriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigo_del_LibroNull() As Boolean
            Return Me.IsNull(Me.tableT_Inventario.Codigo_del_LibroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigo_del_LibroNull()
            Me(Me.tableT_Inventario.Codigo_del_LibroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModalidadNull() As Boolean
            Return Me.IsNull(Me.tableT_Inventario.ModalidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModalidadNull()
            Me(Me.tableT_Inventario.ModalidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCursoNull() As Boolean
            Return Me.IsNull(Me.tableT_Inventario.CursoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCursoNull()
            Me(Me.tableT_Inventario.CursoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeccionNull() As Boolean
            Return Me.IsNull(Me.tableT_Inventario.SeccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeccionNull()
            Me(Me.tableT_Inventario.SeccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegistrado_porNull() As Boolean
            Return Me.IsNull(Me.tableT_Inventario.Registrado_porColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegistrado_porNull()
            Me(Me.tableT_Inventario.Registrado_porColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFecha_de_RegistroNull() As Boolean
            Return Me.IsNull(Me.tableT_Inventario.Fecha_de_RegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFecha_de_RegistroNull()
            Me(Me.tableT_Inventario.Fecha_de_RegistroColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_PrestamosRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Prestamos As T_PrestamosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Prestamos = CType(Me.Table,T_PrestamosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No_Prestamo() As Integer
            Get
                Return CType(Me(Me.tableT_Prestamos.No_PrestamoColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Prestamos.No_PrestamoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anio_Electivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prestamos.Anio_ElectivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anio_Electivo' in table 'T_Prestamos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prestamos.Anio_ElectivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_del_Alumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prestamos.Nombre_del_AlumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_del_Alumno' in table 'T_Prestamos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prestamos.Nombre_del_AlumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RNE_del_Alumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prestamos.RNE_del_AlumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RNE_del_Alumno' in table 'T_Prestamos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prestamos.RNE_del_AlumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modalidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prestamos.ModalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modalidad' in table 'T_Prestamos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prestamos.ModalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Curso() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prestamos.CursoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Curso' in table 'T_Prestamos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prestamos.CursoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prestamos.SeccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seccion' in table 'T_Prestamos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prestamos.SeccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_del_Libro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prestamos.Codigo_del_LibroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_del_Libro' in table 'T_Prestamos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prestamos.Codigo_del_LibroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_del_Libro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prestamos.Nombre_del_LibroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_del_Libro' in table 'T_Prestamos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prestamos.Nombre_del_LibroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_del_Autor() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prestamos.Nombre_del_AutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_del_Autor' in table 'T_Prestamos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prestamos.Nombre_del_AutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Editorial() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prestamos.EditorialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Editorial' in table 'T_Prestamos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prestamos.EditorialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Materia() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prestamos.MateriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Materia' in table 'T_Prestamos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prestamos.MateriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Entregado_por() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prestamos.Entregado_porColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entregado_por' in table 'T_Prestamos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prestamos.Entregado_porColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha_de_Prestamo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Prestamos.Fecha_de_PrestamoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_de_Prestamo' in table 'T_Prestamos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Prestamos.Fecha_de_PrestamoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnio_ElectivoNull() As Boolean
            Return Me.IsNull(Me.tableT_Prestamos.Anio_ElectivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnio_ElectivoNull()
            Me(Me.tableT_Prestamos.Anio_ElectivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_del_AlumnoNull() As Boolean
            Return Me.IsNull(Me.tableT_Prestamos.Nombre_del_AlumnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_del_AlumnoNull()
            Me(Me.tableT_Prestamos.Nombre_del_AlumnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRNE_del_AlumnoNull() As Boolean
            Return Me.IsNull(Me.tableT_Prestamos.RNE_del_AlumnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRNE_del_AlumnoNull()
            Me(Me.tableT_Prestamos.RNE_del_AlumnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModalidadNull() As Boolean
            Return Me.IsNull(Me.tableT_Prestamos.ModalidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModalidadNull()
            Me(Me.tableT_Prestamos.ModalidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCursoNull() As Boolean
            Return Me.IsNull(Me.tableT_Prestamos.CursoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCursoNull()
            Me(Me.tableT_Prestamos.CursoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeccionNull() As Boolean
            Return Me.IsNull(Me.tableT_Prestamos.SeccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeccionNull()
            Me(Me.tableT_Prestamos.SeccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigo_del_LibroNull() As Boolean
            Return Me.IsNull(Me.tableT_Prestamos.Codigo_del_LibroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigo_del_LibroNull()
            Me(Me.tableT_Prestamos.Codigo_del_LibroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_del_LibroNull() As Boolean
            Return Me.IsNull(Me.tableT_Prestamos.Nombre_del_LibroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_del_LibroNull()
            Me(Me.tableT_Prestamos.Nombre_del_LibroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_del_AutorNull() As Boolean
            Return Me.IsNull(Me.tableT_Prestamos.Nombre_del_AutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_del_AutorNull()
            Me(Me.tableT_Prestamos.Nombre_del_AutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditorialNull() As Boolean
            Return Me.IsNull(Me.tableT_Prestamos.EditorialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditorialNull()
            Me(Me.tableT_Prestamos.EditorialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMateriaNull() As Boolean
            Return Me.IsNull(Me.tableT_Prestamos.MateriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMateriaNull()
            Me(Me.tableT_Prestamos.MateriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntregado_porNull() As Boolean
            Return Me.IsNull(Me.tableT_Prestamos.Entregado_porColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntregado_porNull()
            Me(Me.tableT_Prestamos.Entregado_porColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFecha_de_PrestamoNull() As Boolean
            Return Me.IsNull(Me.tableT_Prestamos.Fecha_de_PrestamoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFecha_de_PrestamoNull()
            Me(Me.tableT_Prestamos.Fecha_de_PrestamoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_AlumnosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_AlumnosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As T_AlumnosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As T_AlumnosRow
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_EntregasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_EntregasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As T_EntregasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As T_EntregasRow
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_InventarioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_InventarioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As T_InventarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As T_InventarioRow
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_PrestamosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_PrestamosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As T_PrestamosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As T_PrestamosRow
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
End Class
