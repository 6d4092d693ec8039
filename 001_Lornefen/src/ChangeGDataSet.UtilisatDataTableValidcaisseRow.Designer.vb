Option Strict Off
Option Explicit On

Partial Public Class ChangeGDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class utilisatDataTable
        Inherits Global.System.Data.TypedTableBase(Of utilisatRow)
        
        Private columnNum As Global.System.Data.DataColumn
        
        Private columnOrdre As Global.System.Data.DataColumn
        
        Private columnUtilisat As Global.System.Data.DataColumn
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class validcaisseRow
        Inherits Global.System.Data.DataRow
        
        Private tablevalidcaisse As validcaisseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevalidcaisse = CType(Me.Table,validcaisseDataTable)
        End Sub
        
    End Class
    
End Class
