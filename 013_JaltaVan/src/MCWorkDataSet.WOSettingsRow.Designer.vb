Option Strict Off
Option Explicit On

Partial Public Class MCWorkDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WOSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableWOSettings As WOSettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseDefined() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.UseDefinedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseDefined' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.UseDefinedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InServiceOnly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.InServiceOnlyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InServiceOnly' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.InServiceOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkipWeekends() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.SkipWeekendsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkipWeekends' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.SkipWeekendsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseAudits() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.UseAuditsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAudits' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.UseAuditsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM1() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.PM1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM1' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.PM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM2() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.PM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM2' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.PM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM3() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.PM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM3' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.PM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM4() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.PM4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM4' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.PM4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.WO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WO1' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.WO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.WO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WO2' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.WO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WO3() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.WO3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WO3' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.WO3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WO4() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.WO4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WO4' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.WO4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WO5() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.WO5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WO5' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.WO5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WO6() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.WO6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WO6' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.WO6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contract1() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.Contract1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contract1' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.Contract1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contract2() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.Contract2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contract2' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.Contract2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contract3() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.Contract3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contract3' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.Contract3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmailNewTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.EmailNewToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailNewTo' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.EmailNewToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colorPM1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.colorPM1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colorPM1' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.colorPM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colorPM2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.colorPM2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colorPM2' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.colorPM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colorPM3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.colorPM3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colorPM3' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.colorPM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colorPM4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.colorPM4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colorPM4' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.colorPM4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colorWO1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.colorWO1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colorWO1' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.colorWO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colorWO2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.colorWO2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colorWO2' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.colorWO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colorWO3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.colorWO3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colorWO3' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.colorWO3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colorWO4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.colorWO4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colorWO4' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.colorWO4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colorWO5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.colorWO5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colorWO5' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.colorWO5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colorWO6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.colorWO6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colorWO6' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.colorWO6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colorContract1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.colorContract1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colorContract1' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.colorContract1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colorContract2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.colorContract2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colorContract2' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.colorContract2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colorContract3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.colorContract3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colorContract3' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.colorContract3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseClassic() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.UseClassicColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseClassic' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.UseClassicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WOPartsLines() As Short
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.WOPartsLinesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WOPartsLines' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.WOPartsLinesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WOStepsLine() As Short
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.WOStepsLineColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WOStepsLine' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.WOStepsLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WOSignLines() As Short
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.WOSignLinesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WOSignLines' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.WOSignLinesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PMPartsLines() As Short
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.PMPartsLinesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMPartsLines' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.PMPartsLinesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PMStepsLines() As Short
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.PMStepsLinesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMStepsLines' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.PMStepsLinesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PMSignLines() As Short
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.PMSignLinesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMSignLines' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.PMSignLinesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HeaderColor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWOSettings.HeaderColorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HeaderColor' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.HeaderColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNextWONull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.NextWOColumn)
        End Function
        
    End Class
    
End Class
