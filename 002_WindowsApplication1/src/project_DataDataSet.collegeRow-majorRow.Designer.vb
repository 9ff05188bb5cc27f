Partial Public Class project_DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class collegeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property collename() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollege.collenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'collename' in table 'college' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecollege.collenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscollenameNull() As Boolean
            Return Me.IsNull(Me.tablecollege.collenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcollenameNull()
            Me(Me.tablecollege.collenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetdepartmentRows() As departmentRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_department_college")),departmentRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class convervionRow
        Inherits Global.System.Data.DataRow
        
        Private tableconvervion As convervionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableconvervion = CType(Me.Table,convervionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stdno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableconvervion.stdnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stdno' in table 'convervion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconvervion.stdnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property semester() As String
            Get
                Try 
                    Return CType(Me(Me.tableconvervion.semesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'semester' in table 'convervion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconvervion.semesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property years() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableconvervion.yearsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'years' in table 'convervion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconvervion.yearsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property newstdno() As Integer
            Get
                Return CType(Me(Me.tableconvervion.newstdnoColumn),Integer)
            End Get
            Set
                Me(Me.tableconvervion.newstdnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property newmajorno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconvervion.newmajornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'newmajorno' in table 'convervion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconvervion.newmajornoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property newcolleno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconvervion.newcollenoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'newcolleno' in table 'convervion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconvervion.newcollenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property studentRow() As studentRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_convervion_student")),studentRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_convervion_student"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstdnoNull() As Boolean
            Return Me.IsNull(Me.tableconvervion.stdnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstdnoNull()
            Me(Me.tableconvervion.stdnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssemesterNull() As Boolean
            Return Me.IsNull(Me.tableconvervion.semesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsemesterNull()
            Me(Me.tableconvervion.semesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsyearsNull() As Boolean
            Return Me.IsNull(Me.tableconvervion.yearsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetyearsNull()
            Me(Me.tableconvervion.yearsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnewmajornoNull() As Boolean
            Return Me.IsNull(Me.tableconvervion.newmajornoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnewmajornoNull()
            Me(Me.tableconvervion.newmajornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnewcollenoNull() As Boolean
            Return Me.IsNull(Me.tableconvervion.newcollenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnewcollenoNull()
            Me(Me.tableconvervion.newcollenoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class coursesRow
        Inherits Global.System.Data.DataRow
        
        Private tablecourses As coursesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecourses = CType(Me.Table,coursesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cno() As Integer
            Get
                Return CType(Me(Me.tablecourses.cnoColumn),Integer)
            End Get
            Set
                Me(Me.tablecourses.cnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecourses.cnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cname' in table 'courses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourses.cnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property credithour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecourses.credithourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'credithour' in table 'courses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourses.credithourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property typeno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecourses.typenoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'typeno' in table 'courses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourses.typenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property majorno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecourses.majornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'majorno' in table 'courses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourses.majornoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property coursestypeRow() As coursestypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_courses_coursestype")),coursestypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_courses_coursestype"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscnameNull() As Boolean
            Return Me.IsNull(Me.tablecourses.cnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcnameNull()
            Me(Me.tablecourses.cnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscredithourNull() As Boolean
            Return Me.IsNull(Me.tablecourses.credithourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcredithourNull()
            Me(Me.tablecourses.credithourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypenoNull() As Boolean
            Return Me.IsNull(Me.tablecourses.typenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypenoNull()
            Me(Me.tablecourses.typenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmajornoNull() As Boolean
            Return Me.IsNull(Me.tablecourses.majornoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmajornoNull()
            Me(Me.tablecourses.majornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetregcuorsesRows() As regcuorsesRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_regcuorses_courses")),regcuorsesRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class coursestypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablecoursestype As coursestypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecoursestype = CType(Me.Table,coursestypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property typeno() As Integer
            Get
                Return CType(Me(Me.tablecoursestype.typenoColumn),Integer)
            End Get
            Set
                Me(Me.tablecoursestype.typenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property typedescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoursestype.typedescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'typedescription' in table 'coursestype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoursestype.typedescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypedescriptionNull() As Boolean
            Return Me.IsNull(Me.tablecoursestype.typedescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypedescriptionNull()
            Me(Me.tablecoursestype.typedescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetcoursesRows() As coursesRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_courses_coursestype")),coursesRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class departmentRow
        Inherits Global.System.Data.DataRow
        
        Private tabledepartment As departmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledepartment = CType(Me.Table,departmentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property depno() As Integer
            Get
                Return CType(Me(Me.tabledepartment.depnoColumn),Integer)
            End Get
            Set
                Me(Me.tabledepartment.depnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property depname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepartment.depnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depname' in table 'department' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepartment.depnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colleno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledepartment.collenoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colleno' in table 'department' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepartment.collenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property collegeRow() As collegeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_department_college")),collegeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_department_college"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdepnameNull() As Boolean
            Return Me.IsNull(Me.tabledepartment.depnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdepnameNull()
            Me(Me.tabledepartment.depnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscollenoNull() As Boolean
            Return Me.IsNull(Me.tabledepartment.collenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcollenoNull()
            Me(Me.tabledepartment.collenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetmajorRows() As majorRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_major_department")),majorRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class financial_statusRow
        Inherits Global.System.Data.DataRow
        
        Private tablefinancial_status As financial_statusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefinancial_status = CType(Me.Table,financial_statusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stdno() As Decimal
            Get
                Return CType(Me(Me.tablefinancial_status.stdnoColumn),Decimal)
            End Get
            Set
                Me(Me.tablefinancial_status.stdnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property semester() As String
            Get
                Return CType(Me(Me.tablefinancial_status.semesterColumn),String)
            End Get
            Set
                Me(Me.tablefinancial_status.semesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property years() As Integer
            Get
                Return CType(Me(Me.tablefinancial_status.yearsColumn),Integer)
            End Get
            Set
                Me(Me.tablefinancial_status.yearsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property balance() As Double
            Get
                Try 
                    Return CType(Me(Me.tablefinancial_status.balanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'balance' in table 'financial status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinancial_status.balanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property credit() As Double
            Get
                Try 
                    Return CType(Me(Me.tablefinancial_status.creditColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'credit' in table 'financial status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinancial_status.creditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property debit() As Double
            Get
                Try 
                    Return CType(Me(Me.tablefinancial_status.debitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'debit' in table 'financial status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinancial_status.debitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assistant() As Double
            Get
                Try 
                    Return CType(Me(Me.tablefinancial_status.assistantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assistant' in table 'financial status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinancial_status.assistantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property studentRow() As studentRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_financial status_student")),studentRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_financial status_student"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbalanceNull() As Boolean
            Return Me.IsNull(Me.tablefinancial_status.balanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbalanceNull()
            Me(Me.tablefinancial_status.balanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscreditNull() As Boolean
            Return Me.IsNull(Me.tablefinancial_status.creditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcreditNull()
            Me(Me.tablefinancial_status.creditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdebitNull() As Boolean
            Return Me.IsNull(Me.tablefinancial_status.debitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdebitNull()
            Me(Me.tablefinancial_status.debitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassistantNull() As Boolean
            Return Me.IsNull(Me.tablefinancial_status.assistantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassistantNull()
            Me(Me.tablefinancial_status.assistantColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class majorRow
        Inherits Global.System.Data.DataRow
        
        Private tablemajor As majorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemajor = CType(Me.Table,majorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property majorno() As Integer
            Get
                Return CType(Me(Me.tablemajor.majornoColumn),Integer)
            End Get
            Set
                Me(Me.tablemajor.majornoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property depno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemajor.depnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depno' in table 'major' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemajor.depnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property majorhour() As String
            Get
                Try 
                    Return CType(Me(Me.tablemajor.majorhourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'majorhour' in table 'major' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemajor.majorhourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property majorname() As String
            Get
                Try 
                    Return CType(Me(Me.tablemajor.majornameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'majorname' in table 'major' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemajor.majornameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property departmentRow() As departmentRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_major_department")),departmentRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_major_department"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdepnoNull() As Boolean
            Return Me.IsNull(Me.tablemajor.depnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdepnoNull()
            Me(Me.tablemajor.depnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmajorhourNull() As Boolean
            Return Me.IsNull(Me.tablemajor.majorhourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmajorhourNull()
            Me(Me.tablemajor.majorhourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmajornameNull() As Boolean
            Return Me.IsNull(Me.tablemajor.majornameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmajornameNull()
            Me(Me.tablemajor.majornameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetstudentRows() As studentRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_student_major")),studentRow())
        End Function
    End Class
    
End Class
