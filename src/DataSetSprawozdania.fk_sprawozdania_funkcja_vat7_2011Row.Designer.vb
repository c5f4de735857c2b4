Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property naglowek1() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'naglowek1' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property naglowek2() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'naglowek2' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property naglowek3() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'naglowek3' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property naglowek4() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'naglowek4' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property naglowek5() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'naglowek5' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property naglowek6() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'naglowek6' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kolumna0() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kolumna0' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kolumna1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kolumna1' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kolumna2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kolumna2' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kolumna3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kolumna3' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kolumna4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kolumna4' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kolumna5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kolumna5' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kolumna6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kolumna6' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property naglowek7() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'naglowek7' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kolumna7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kolumna7' in table 'fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorcz"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsrokNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.rokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetrokNull()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.rokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmiesiacNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.miesiacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmiesiacNull()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.miesiacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnaglowek0Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnaglowek0Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnaglowek1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnaglowek1Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnaglowek2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnaglowek2Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnaglowek3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnaglowek3Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnaglowek4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnaglowek4Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnaglowek5Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnaglowek5Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnaglowek6Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnaglowek6Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskolumna0Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkolumna0Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskolumna1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkolumna1Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskolumna2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkolumna2Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskolumna3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkolumna3Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskolumna4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkolumna4Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskolumna5Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkolumna5Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskolumna6Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkolumna6Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnaglowek7Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnaglowek7Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.naglowek7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskolumna7Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkolumna7Null()
            Me(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.kolumna7Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_sprawozdania_funkcja_vat7_2011Row
        Inherits Global.System.Data.DataRow
        
        Private tablefk_sprawozdania_funkcja_vat7_2011 As fk_sprawozdania_funkcja_vat7_2011DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_sprawozdania_funkcja_vat7_2011 = CType(Me.Table,fk_sprawozdania_funkcja_vat7_2011DataTable)
        End Sub
        
    End Class
    
End Class
