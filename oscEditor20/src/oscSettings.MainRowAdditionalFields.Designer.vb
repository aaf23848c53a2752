Option Strict Off
Option Explicit On

Partial Public Class oscSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainRow
        Inherits Global.System.Data.DataRow
        
        Public Property ProductsAddFieldActive6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive6Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive7Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive8Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive9() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive9Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive10() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive10Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive11() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive11Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive12() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive12Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive13() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive13Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive14() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive14Column) = value
            End Set
        End Property
        
        Public Property ProductsAddFieldActive15() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddFieldActive15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddFieldActive15Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldCaption1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldCaption1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldCaption1Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldCaption2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldCaption2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldCaption2Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldCaption3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldCaption3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldCaption3Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldCaption4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldCaption4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldCaption4Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldCaption5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldCaption5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldCaption5Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldName1Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldName2Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldName3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldName3Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldName4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldName4Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldName5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldName5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldName5Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldActive1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldActive1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldActive1Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldActive2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldActive2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldActive2Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldActive3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldActive3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldActive3Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldActive4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldActive4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldActive4Column) = value
            End Set
        End Property
        
        Public Property ProductsAddAttrFieldActive5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddAttrFieldActive5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddAttrFieldActive5Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldCaption1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldCaption1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldCaption1Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldCaption2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldCaption2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldCaption2Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldCaption3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldCaption3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldCaption3Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldCaption4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldCaption4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldCaption4Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldCaption5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldCaption5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldCaption5Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldCaption6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldCaption6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldCaption6Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldCaption7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldCaption7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldCaption7Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldCaption8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldCaption8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldCaption8Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldCaption9() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldCaption9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldCaption9Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldCaption10() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldCaption10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldCaption10Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldName1Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldName2Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldName3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldName3Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldName4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldName4Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldName5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldName5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldName5Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldName6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldName6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldName6Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldName7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldName7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldName7Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldName8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldName8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldName8Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldName9() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldName9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldName9Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldName10() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldName10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldName10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
