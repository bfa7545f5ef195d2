' Provides strongly typed row accessors for three tables in the ZalroZaDataSet: POItems, POQuick
' and POSetup. Each row keeps a reference to its owning typed table, cast from Me.Table once in
' the constructor, and every member reads or writes the DataRow indexer through one of that
' table's column objects. Getters convert the stored Object with CType. For most columns a DBNull
' value makes that cast throw InvalidCastException, which is rethrown as StrongTypingException
' naming the column and table. IsXNull functions test a column without casting, and SetXNull
' stores Convert.DBNull, so callers should check before reading and clear values through these
' helpers.
Option Strict Off
Option Explicit On

Partial Public Class ZalroZaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class POItemsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the typed table that owns this row. Each POItems accessor reaches its column
        ''' objects through this field, so it must be assigned before any of them runs. Otherwise
        ''' the member access on Nothing throws NullReferenceException.
        ''' </summary>
        Private tablePOItems As POItemsDataTable
        
        ''' <summary>
        ''' Clears the PODate value by storing DBNull. After this, DataRow.IsNull on that column
        ''' returns True until a real date is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPODateNull()
            ' The write goes through the ordinary indexer, so it counts as an edit: an Unchanged
            ' row becomes Modified. A column that disallows DBNull rejects it with
            ' NoNullAllowedException.
            Me(Me.tablePOItems.PODateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether ItemNo1 currently holds DBNull. It uses the cached column object, so no
        ''' cast and no exception are involved in the test.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsItemNo1Null() As Boolean
            ' IsNull reads the row's current value. On a row that has been deleted there is no
            ' current value, so this call throws instead of returning False.
            Return Me.IsNull(Me.tablePOItems.ItemNo1Column)
        End Function
        
        ''' <summary>
        ''' Makes ItemNo1 null. Afterwards IsItemNo1Null returns True, and it stays True until
        ''' another value is written to the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetItemNo1Null()
            ' Convert.DBNull is the same object as DBNull.Value, which is exactly what
            ' DataRow.IsNull tests for. That keeps this setter and IsItemNo1Null consistent.
            Me(Me.tablePOItems.ItemNo1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test to use before reading InvoiceNo. True means the cell holds DBNull rather than a
        ''' stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInvoiceNoNull() As Boolean
            ' Works on the same cached column object as SetInvoiceNoNull, so the check and the
            ' clear always refer to the same column.
            Return Me.IsNull(Me.tablePOItems.InvoiceNoColumn)
        End Function
        
        ''' <summary>
        ''' Clears InvoiceNo. Example: after this call IsInvoiceNoNull returns True; writing any
        ''' value to the column turns it back to False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInvoiceNoNull()
            ' Like the other SetXNull methods, this is a normal column change. Row state, change
            ' events and the column's null rule all apply.
            Me(Me.tablePOItems.InvoiceNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class POQuickRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning POQuickDataTable, set once in the constructor. Property accessors can then use
        ''' its column objects without casting Me.Table on every call.
        ''' </summary>
        Private tablePOQuick As POQuickDataTable
        
        ''' <summary>
        ''' Rows are built from a DataRowBuilder supplied by the table rather than by outside
        ''' callers. Friend scope keeps this constructor inside the assembly, so new rows come from
        ''' the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to the table carried by the builder. Me.Table
            ' only refers to that table after this call, which is why the cast follows it.
            MyBase.New(rb)
            ' If the builder belongs to a table that is not a POQuickDataTable, this cast throws
            ' InvalidCastException and no row is produced. Caching the result avoids repeating the
            ' cast in every accessor.
            Me.tablePOQuick = CType(Me.Table,POQuickDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer column read without a Try block. A DBNull value surfaces as a plain
        ''' InvalidCastException from CType, not as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AssignID As Integer
            Get
                ' Reads the current value through the indexer and converts the boxed Object to
                ' Integer. On a deleted row the indexer throws before any conversion happens.
                Return CType(Me(Me.tablePOQuick.AssignIDColumn),Integer)
            End Get
            Set
                ' The Integer is boxed and handed to the indexer. The column's type and any
                ' constraints defined on the table, such as uniqueness if set, are checked there.
                Me(Me.tablePOQuick.AssignIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Short column. Read it only after IsItemTypeNull returns False, or be ready to
        ''' catch StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemType As Short
            Get
                ' Only the InvalidCastException caused by a DBNull cell is translated. Any other
                ' exception raised by the indexer passes through unchanged.
                Try 
                    ' Example: a stored Int16 value of 3 returns 3. After SetItemTypeNull the
                    ' stored DBNull makes CType throw, and control moves to the Catch below.
                    Return CType(Me(Me.tablePOQuick.ItemTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception, so the
                    ' low-level conversion message is still available when tracing the failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemType' in table 'POQuick' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Short can never carry DBNull, so assigning through this setter always stores a
                ' value. Clearing the column needs SetItemTypeNull.
                Me(Me.tablePOQuick.ItemTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column whose missing value is DBNull, not Nothing. Reading an empty cell therefore
        ''' throws instead of returning Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QItem As String
            Get
                Try 
                    ' CType to String on DBNull throws InvalidCastException rather than producing
                    ' an empty string. That is why a null QItem ends up in the Catch.
                    Return CType(Me(Me.tablePOQuick.QItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names column and table so a failure raised far from this class
                    ' still identifies which POQuick field was empty.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QItem' in table 'POQuick' is DBNull.", e)
                End Try
            End Get
            Set
                ' An empty string is stored as a real value and leaves IsQItemNull False. Only
                ' SetQItemNull makes the column null.
                Me(Me.tablePOQuick.QItemColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for the ItemType getter. True means reading ItemType would throw
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsItemTypeNull() As Boolean
            ' Uses the same cached column object as the getter and setter, so the check always
            ' matches the value they work on.
            Return Me.IsNull(Me.tablePOQuick.ItemTypeColumn)
        End Function
        
        ''' <summary>
        ''' Clears ItemType. Afterwards IsItemTypeNull returns True, and the getter throws until a
        ''' Short is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetItemTypeNull()
            ' Storing DBNull, not zero, keeps "no type" distinct from a stored value of 0.
            Me(Me.tablePOQuick.ItemTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after SetQItemNull this returns True. After QItem = "" it returns False,
        ''' because an empty string counts as a stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQItemNull() As Boolean
            ' Uses no cast, so it is safe to call on any non-deleted row, whatever QItem holds.
            Return Me.IsNull(Me.tablePOQuick.QItemColumn)
        End Function
        
        ''' <summary>
        ''' Clears QItem. This is the only member here that returns the column to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQItemNull()
            ' The assignment goes through the normal indexer, so a column that disallows DBNull
            ' rejects it with NoNullAllowedException.
            Me(Me.tablePOQuick.QItemColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class POSetupRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Same construction pattern as POQuickRow: the base constructor binds the row, then the
        ''' owning table is cast and cached for every accessor below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Must run before the cast on the next line, because Me.Table is only set once the
            ' base constructor has attached the row.
            MyBase.New(rb)
            ' Every POSetup property dereferences tablePOSetup. A failed cast here stops
            ' construction instead of producing a row whose accessors would fail later.
            Me.tablePOSetup = CType(Me.Table,POSetupDataTable)
        End Sub
        
        ''' <summary>
        ''' Nullable text column. Callers can test DataRow.IsNull on CompanyColumn before reading to
        ''' avoid the exception thrown for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company As String
            Get
                ' Converts DBNull into a StrongTypingException that names both Company and the
                ' POSetup table.
                Try 
                    Return CType(Me(Me.tablePOSetup.CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the string as given. If a maximum length is set on the column, the
                ' indexer enforces it and raises an exception for a longer value.
                Me(Me.tablePOSetup.CompanyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First address line. It follows the same read rule as Company: DBNull throws
        ''' StrongTypingException, while an empty string reads back as empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Address1 As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.Address1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second address line. It is stored and checked independently of Address1, so either one
        ''' can be DBNull while the other holds text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Address2 As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.Address2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' City text. No format is checked in this accessor, so whatever the indexer accepts for
        ''' the column is kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property City As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.CityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' State stored as free text. Any validation of its length or form lies with the column
        ''' definition, not with this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property State As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.StateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Postal code held as text, so leading zeros are kept exactly as entered.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZipCode As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.ZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.ZipCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text, not a number. Working out a following value means parsing and
        ''' reformatting the string outside this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NextPO As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.NextPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextPO' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.NextPOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Phone number as free text. Separators and spacing are kept as they were written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhoneNo As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.PhoneNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNo' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.PhoneNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fax number as text. It follows the same null rule as the other POSetup text columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaxNo As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.FaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaxNo' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.FaxNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comment text for purchase orders. A DBNull cell throws on read, so show an empty default
        ''' only after checking IsNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POComments As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.POCommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POComments' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.POCommentsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ship-to text, read and written like the other POSetup strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShipTo As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.ShipToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipTo' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.ShipToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also text. A value such as "7.5" comes back as the string "7.5", so tax calculations
        ''' have to convert it themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxRate As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.TaxRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.TaxRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag column. DBNull is not treated as False but throws StrongTypingException, so an
        ''' unset flag has to be detected with IsNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UsePOPrefix As Boolean
            Get
                Try 
                    ' The cast only unboxes a stored Boolean. The Try exists for the DBNull case
                    ' alone.
                    Return CType(Me(Me.tablePOSetup.UsePOPrefixColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsePOPrefix' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.UsePOPrefixColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag with the same DBNull rule as UsePOPrefix. Writing False stores a value,
        ''' which is not the same as leaving the column null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseTaxes As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.UseTaxesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseTaxes' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.UseTaxesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag, independent of EMailTo. Setting it does not check that an address is
        ''' present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseEmail As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.UseEmailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseEmail' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.UseEmailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column read like the other POSetup strings. No address syntax is checked here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailTo As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.EMailToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailTo' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.EMailToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text value, stored unchanged. DBNull reads throw StrongTypingException, as for every
        ''' Try-wrapped getter in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReqControl As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.ReqControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqControl' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.ReqControlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text value, parallel to ReqControl but held in its own column, so the two can differ or
        ''' be null separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POControl As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.POControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POControl' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.POControlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag. A DBNull cell throws on read instead of defaulting to False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseISO As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.UseISOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseISO' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.UseISOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean approval flag. It is a separate column from UseApproval below, which is a Short,
        ''' so the two can hold unrelated values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UsePOApproval As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.UsePOApprovalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsePOApproval' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.UsePOApprovalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text, stored as given. A DBNull cell throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovalText As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.ApprovalTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalText' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.ApprovalTextColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short rather than Boolean. Any numeric value the column accepts is returned unchanged,
        ''' so this property gives no meaning to particular numbers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseApproval As Short
            Get
                Try 
                    ' Example: a stored 2 reads back as 2. A DBNull cell raises
                    ' StrongTypingException through the Catch below.
                    Return CType(Me(Me.tablePOSetup.UseApprovalColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseApproval' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.UseApprovalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short option value with the same null rule. Assigning 0 stores a value and leaves the
        ''' column non-null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintPartsID As Short
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.PrintPartsIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintPartsID' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.PrintPartsIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short print option, read and written exactly like PrintPartsID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintCustom As Short
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.PrintCustomColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintCustom' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.PrintCustomColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short, not Boolean, so callers have to compare against numbers rather than True or
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintLandscape As Short
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.PrintLandscapeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintLandscape' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.PrintLandscapeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short option column. DBNull reads throw StrongTypingException instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeRef As Short
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.IncludeRefColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeRef' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.IncludeRefColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column read without a Try block, like AssignID. A DBNull value escapes as
        ''' InvalidCastException from CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SetupID As Integer
            Get
                ' Reads and unboxes the current Integer value.
                Return CType(Me(Me.tablePOSetup.SetupIDColumn),Integer)
            End Get
            Set
                ' Writes go through the indexer, so any constraints defined on the table for this
                ' column apply on assignment.
                Me(Me.tablePOSetup.SetupIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column with the usual rule: an empty string is a value, and DBNull throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISOReqs As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.ISOReqsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISOReqs' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.ISOReqsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column kept separate from ISOReqs, so either one can be set or null without
        ''' affecting the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISOPOS As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.ISOPOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISOPOS' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.ISOPOSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comment text, handled like POComments but stored in its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReqComments As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.ReqCommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqComments' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.ReqCommentsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean print flag. An unset value throws instead of reading as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintAcctInfo As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePOSetup.PrintAcctInfoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintAcctInfo' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSetup.PrintAcctInfoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean print flag, the last accessor of the row. It follows the same read and write
        ''' path as the other flags.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintUnits As Boolean
            Get
                Try 
                    ' The conversion only succeeds for a stored Boolean. DBNull falls into the
                    ' Catch and is reported under the PrintUnits column name.
                    Return CType(Me(Me.tablePOSetup.PrintUnitsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintUnits' in table 'POSetup' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning True or False always stores a value. Returning the column to DBNull
                ' needs a direct write of Convert.DBNull through the indexer.
                Me(Me.tablePOSetup.PrintUnitsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
