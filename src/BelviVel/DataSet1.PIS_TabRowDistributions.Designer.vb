Option Strict Off
Option Explicit On

Namespace BelviVel
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PIS_TabRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct01() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct01' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct02() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct02' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct03() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct03' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct04() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct04' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct05() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct05' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct06() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct06' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct07() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct07' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct08() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct08' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct09() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct09' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct10' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct11() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct11' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct12() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct12' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct13() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct13' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct14() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct14' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct15() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct15' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct16() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct16' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct17() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct17' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct18() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct18' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct19() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct19' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DistAcct20() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DistAcct20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DistAcct20' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DistAcct20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt01' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt02' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt03' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt04' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt05' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt06' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt07' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt08' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt09' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt10' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt11' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt12' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt13' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt14' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt15' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt16' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt17' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt18' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt19' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DistAmt20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DistAmt20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DistAmt20' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DistAmt20Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
