Option Strict Off
Option Explicit On

Partial Public Class oscSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainRow
        Inherits Global.System.Data.DataRow
        
        Public Property ImagesFolder() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ImagesFolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ImagesFolderColumn) = value
            End Set
        End Property
        
        Public Property MySQLHost() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.MySQLHostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.MySQLHostColumn) = value
            End Set
        End Property
        
        Public Property MySQLDatabase() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.MySQLDatabaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.MySQLDatabaseColumn) = value
            End Set
        End Property
        
        Public Property MySQLServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.MySQLServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.MySQLServerColumn) = value
            End Set
        End Property
        
        Public Property MySQLUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.MySQLUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.MySQLUserColumn) = value
            End Set
        End Property
        
        Public Property MySQLPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.MySQLPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.MySQLPasswordColumn) = value
            End Set
        End Property
        
        Public Property TablePrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.TablePrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.TablePrefixColumn) = value
            End Set
        End Property
        
        Public Property phpPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.phpPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.phpPasswordColumn) = value
            End Set
        End Property
        
        Public Property phpURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.phpURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.phpURLColumn) = value
            End Set
        End Property
        
        Public Property URLCatalog() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.URLCatalogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.URLCatalogColumn) = value
            End Set
        End Property
        
        Public Property URLcss() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.URLcssColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.URLcssColumn) = value
            End Set
        End Property
        
        Public Property URLWebsite() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.URLWebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.URLWebsiteColumn) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption1Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption2Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption3Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption4Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption5Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption6Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption7Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption8Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption9() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption9Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption10() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption10Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption11() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption11Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption12() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption12Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption13() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption13Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption14() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption14Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldCaption15() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldCaption15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldCaption15Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName1Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName2Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName3Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName4Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName5Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName6Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName7Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName8Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName9() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName9Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName10() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName10Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName11() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName11Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName12() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName12Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName13() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName13Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName14() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName14Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldName15() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldName15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldName15Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive1Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive2Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive3Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive4Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive5Column) = value
            End Set
        End Property
        
    End Class
    
End Class
