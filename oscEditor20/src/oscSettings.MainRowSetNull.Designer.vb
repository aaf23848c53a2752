Partial Public Class oscSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainRow
        Inherits Global.System.Data.DataRow
        
        Public Sub SetProductsAddFieldActive9Null()
            Me(Me.tableMain.ProductsAddFieldActive9Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive10Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive10Column)
        End Function
        
        Public Sub SetProductsAddFieldActive10Null()
            Me(Me.tableMain.ProductsAddFieldActive10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive11Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive11Column)
        End Function
        
        Public Sub SetProductsAddFieldActive11Null()
            Me(Me.tableMain.ProductsAddFieldActive11Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive12Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive12Column)
        End Function
        
        Public Sub SetProductsAddFieldActive12Null()
            Me(Me.tableMain.ProductsAddFieldActive12Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive13Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive13Column)
        End Function
        
        Public Sub SetProductsAddFieldActive13Null()
            Me(Me.tableMain.ProductsAddFieldActive13Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive14Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive14Column)
        End Function
        
        Public Sub SetProductsAddFieldActive14Null()
            Me(Me.tableMain.ProductsAddFieldActive14Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive15Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive15Column)
        End Function
        
        Public Sub SetProductsAddFieldActive15Null()
            Me(Me.tableMain.ProductsAddFieldActive15Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldCaption1Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldCaption1Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldCaption1Null()
            Me(Me.tableMain.ProductsAddAttrFieldCaption1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldCaption2Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldCaption2Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldCaption2Null()
            Me(Me.tableMain.ProductsAddAttrFieldCaption2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldCaption3Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldCaption3Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldCaption3Null()
            Me(Me.tableMain.ProductsAddAttrFieldCaption3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldCaption4Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldCaption4Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldCaption4Null()
            Me(Me.tableMain.ProductsAddAttrFieldCaption4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldCaption5Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldCaption5Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldCaption5Null()
            Me(Me.tableMain.ProductsAddAttrFieldCaption5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldName1Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldName1Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldName1Null()
            Me(Me.tableMain.ProductsAddAttrFieldName1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldName2Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldName2Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldName2Null()
            Me(Me.tableMain.ProductsAddAttrFieldName2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldName3Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldName3Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldName3Null()
            Me(Me.tableMain.ProductsAddAttrFieldName3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldName4Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldName4Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldName4Null()
            Me(Me.tableMain.ProductsAddAttrFieldName4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldName5Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldName5Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldName5Null()
            Me(Me.tableMain.ProductsAddAttrFieldName5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldActive1Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldActive1Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldActive1Null()
            Me(Me.tableMain.ProductsAddAttrFieldActive1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldActive2Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldActive2Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldActive2Null()
            Me(Me.tableMain.ProductsAddAttrFieldActive2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldActive3Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldActive3Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldActive3Null()
            Me(Me.tableMain.ProductsAddAttrFieldActive3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldActive4Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldActive4Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldActive4Null()
            Me(Me.tableMain.ProductsAddAttrFieldActive4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddAttrFieldActive5Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddAttrFieldActive5Column)
        End Function
        
        Public Sub SetProductsAddAttrFieldActive5Null()
            Me(Me.tableMain.ProductsAddAttrFieldActive5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldCaption1Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldCaption1Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldCaption1Null()
            Me(Me.tableMain.ProductsAddDescrFieldCaption1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldCaption2Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldCaption2Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldCaption2Null()
            Me(Me.tableMain.ProductsAddDescrFieldCaption2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldCaption3Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldCaption3Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldCaption3Null()
            Me(Me.tableMain.ProductsAddDescrFieldCaption3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldCaption4Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldCaption4Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldCaption4Null()
            Me(Me.tableMain.ProductsAddDescrFieldCaption4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldCaption5Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldCaption5Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldCaption5Null()
            Me(Me.tableMain.ProductsAddDescrFieldCaption5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldCaption6Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldCaption6Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldCaption6Null()
            Me(Me.tableMain.ProductsAddDescrFieldCaption6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldCaption7Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldCaption7Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldCaption7Null()
            Me(Me.tableMain.ProductsAddDescrFieldCaption7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldCaption8Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldCaption8Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldCaption8Null()
            Me(Me.tableMain.ProductsAddDescrFieldCaption8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldCaption9Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldCaption9Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldCaption9Null()
            Me(Me.tableMain.ProductsAddDescrFieldCaption9Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldCaption10Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldCaption10Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldCaption10Null()
            Me(Me.tableMain.ProductsAddDescrFieldCaption10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldName1Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldName1Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldName1Null()
            Me(Me.tableMain.ProductsAddDescrFieldName1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldName2Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldName2Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldName2Null()
            Me(Me.tableMain.ProductsAddDescrFieldName2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldName3Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldName3Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldName3Null()
            Me(Me.tableMain.ProductsAddDescrFieldName3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldName4Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldName4Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldName4Null()
            Me(Me.tableMain.ProductsAddDescrFieldName4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldName5Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldName5Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldName5Null()
            Me(Me.tableMain.ProductsAddDescrFieldName5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldName6Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldName6Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldName6Null()
            Me(Me.tableMain.ProductsAddDescrFieldName6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldName7Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldName7Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldName7Null()
            Me(Me.tableMain.ProductsAddDescrFieldName7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldName8Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldName8Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldName8Null()
            Me(Me.tableMain.ProductsAddDescrFieldName8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldName9Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldName9Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldName9Null()
            Me(Me.tableMain.ProductsAddDescrFieldName9Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldName10Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldName10Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldName10Null()
            Me(Me.tableMain.ProductsAddDescrFieldName10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldActive1Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldActive1Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldActive1Null()
            Me(Me.tableMain.ProductsAddDescrFieldActive1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldActive2Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldActive2Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldActive2Null()
            Me(Me.tableMain.ProductsAddDescrFieldActive2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldActive3Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldActive3Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldActive3Null()
            Me(Me.tableMain.ProductsAddDescrFieldActive3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldActive4Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldActive4Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldActive4Null()
            Me(Me.tableMain.ProductsAddDescrFieldActive4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldActive5Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldActive5Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldActive5Null()
            Me(Me.tableMain.ProductsAddDescrFieldActive5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldActive6Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldActive6Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldActive6Null()
            Me(Me.tableMain.ProductsAddDescrFieldActive6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldActive7Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldActive7Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldActive7Null()
            Me(Me.tableMain.ProductsAddDescrFieldActive7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldActive8Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldActive8Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldActive8Null()
            Me(Me.tableMain.ProductsAddDescrFieldActive8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldActive9Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldActive9Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldActive9Null()
            Me(Me.tableMain.ProductsAddDescrFieldActive9Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddDescrFieldActive10Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddDescrFieldActive10Column)
        End Function
        
        Public Sub SetProductsAddDescrFieldActive10Null()
            Me(Me.tableMain.ProductsAddDescrFieldActive10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTaxIncNull() As Boolean
            Return Me.IsNull(Me.tableMain.TaxIncColumn)
        End Function
        
        Public Sub SetTaxIncNull()
            Me(Me.tableMain.TaxIncColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFTPPassiveNull() As Boolean
            Return Me.IsNull(Me.tableMain.FTPPassiveColumn)
        End Function
        
        Public Sub SetFTPPassiveNull()
            Me(Me.tableMain.FTPPassiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFTPPortNull() As Boolean
            Return Me.IsNull(Me.tableMain.FTPPortColumn)
        End Function
        
        Public Sub SetFTPPortNull()
            Me(Me.tableMain.FTPPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFTPProxyNull() As Boolean
            Return Me.IsNull(Me.tableMain.FTPProxyColumn)
        End Function
        
        Public Sub SetFTPProxyNull()
            Me(Me.tableMain.FTPProxyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProfileNameNull() As Boolean
            Return Me.IsNull(Me.tableMain.ProfileNameColumn)
        End Function
        
        Public Sub SetProfileNameNull()
            Me(Me.tableMain.ProfileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFTPImagesDir1Null() As Boolean
            Return Me.IsNull(Me.tableMain.FTPImagesDir1Column)
        End Function
        
        Public Sub SetFTPImagesDir1Null()
            Me(Me.tableMain.FTPImagesDir1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAPPLanguage1Null() As Boolean
            Return Me.IsNull(Me.tableMain.APPLanguage1Column)
        End Function
        
        Public Sub SetAPPLanguage1Null()
            Me(Me.tableMain.APPLanguage1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConnectionTypeNull() As Boolean
            Return Me.IsNull(Me.tableMain.ConnectionTypeColumn)
        End Function
        
        Public Sub SetConnectionTypeNull()
            Me(Me.tableMain.ConnectionTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMySQLPortNull() As Boolean
            Return Me.IsNull(Me.tableMain.MySQLPortColumn)
        End Function
        
        Public Sub SetMySQLPortNull()
            Me(Me.tableMain.MySQLPortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class MainRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MainRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As MainRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As MainRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub MainRowChangeEventHandler(ByVal sender As Object, ByVal e As MainRowChangeEvent)
End Class
