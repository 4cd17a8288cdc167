Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAXRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C4' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C5' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C6' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C7' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C8' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C9' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C10' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.TOTALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.TOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N1' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N2' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N3' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N4' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N5' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N6' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N7() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N7' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N8() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N8' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N9() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N9' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N10' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAXLABOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.TAXLABORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXLABOR' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.TAXLABORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRTCHG() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.FRTCHGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRTCHG' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.FRTCHGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAX1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.MAX1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAX1' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.MAX1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAX2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.MAX2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAX2' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.MAX2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAX3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.MAX3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAX3' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.MAX3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAX4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.MAX4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAX4' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.MAX4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAX5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.MAX5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAX5' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.MAX5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAX6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.MAX6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAX6' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.MAX6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAX7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.MAX7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAX7' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.MAX7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAX8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.MAX8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAX8' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.MAX8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAX9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.MAX9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAX9' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.MAX9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAXAREANull() As Boolean
            Return Me.IsNull(Me.tableTAX.TAXAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAXAREANull()
            Me(Me.tableTAX.TAXAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEFFECTIVENull() As Boolean
            Return Me.IsNull(Me.tableTAX.EFFECTIVEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEFFECTIVENull()
            Me(Me.tableTAX.EFFECTIVEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOMITNull() As Boolean
            Return Me.IsNull(Me.tableTAX.OMITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOMITNull()
            Me(Me.tableTAX.OMITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC1Null() As Boolean
            Return Me.IsNull(Me.tableTAX.C1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC1Null()
            Me(Me.tableTAX.C1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC2Null() As Boolean
            Return Me.IsNull(Me.tableTAX.C2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC2Null()
            Me(Me.tableTAX.C2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC3Null() As Boolean
            Return Me.IsNull(Me.tableTAX.C3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC3Null()
            Me(Me.tableTAX.C3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC4Null() As Boolean
            Return Me.IsNull(Me.tableTAX.C4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC4Null()
            Me(Me.tableTAX.C4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC5Null() As Boolean
            Return Me.IsNull(Me.tableTAX.C5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC5Null()
            Me(Me.tableTAX.C5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC6Null() As Boolean
            Return Me.IsNull(Me.tableTAX.C6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC6Null()
            Me(Me.tableTAX.C6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC7Null() As Boolean
            Return Me.IsNull(Me.tableTAX.C7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC7Null()
            Me(Me.tableTAX.C7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC8Null() As Boolean
            Return Me.IsNull(Me.tableTAX.C8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC8Null()
            Me(Me.tableTAX.C8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC9Null() As Boolean
            Return Me.IsNull(Me.tableTAX.C9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC9Null()
            Me(Me.tableTAX.C9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC10Null() As Boolean
            Return Me.IsNull(Me.tableTAX.C10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC10Null()
            Me(Me.tableTAX.C10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALNull() As Boolean
            Return Me.IsNull(Me.tableTAX.TOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALNull()
            Me(Me.tableTAX.TOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN1Null() As Boolean
            Return Me.IsNull(Me.tableTAX.N1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN1Null()
            Me(Me.tableTAX.N1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN2Null() As Boolean
            Return Me.IsNull(Me.tableTAX.N2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN2Null()
            Me(Me.tableTAX.N2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN3Null() As Boolean
            Return Me.IsNull(Me.tableTAX.N3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN3Null()
            Me(Me.tableTAX.N3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN4Null() As Boolean
            Return Me.IsNull(Me.tableTAX.N4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN4Null()
            Me(Me.tableTAX.N4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN5Null() As Boolean
            Return Me.IsNull(Me.tableTAX.N5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN5Null()
            Me(Me.tableTAX.N5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN6Null() As Boolean
            Return Me.IsNull(Me.tableTAX.N6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN6Null()
            Me(Me.tableTAX.N6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN7Null() As Boolean
            Return Me.IsNull(Me.tableTAX.N7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN7Null()
            Me(Me.tableTAX.N7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN8Null() As Boolean
            Return Me.IsNull(Me.tableTAX.N8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN8Null()
            Me(Me.tableTAX.N8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN9Null() As Boolean
            Return Me.IsNull(Me.tableTAX.N9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN9Null()
            Me(Me.tableTAX.N9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN10Null() As Boolean
            Return Me.IsNull(Me.tableTAX.N10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN10Null()
            Me(Me.tableTAX.N10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAXLABORNull() As Boolean
            Return Me.IsNull(Me.tableTAX.TAXLABORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAXLABORNull()
            Me(Me.tableTAX.TAXLABORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFRTCHGNull() As Boolean
            Return Me.IsNull(Me.tableTAX.FRTCHGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFRTCHGNull()
            Me(Me.tableTAX.FRTCHGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAX1Null() As Boolean
            Return Me.IsNull(Me.tableTAX.MAX1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAX1Null()
            Me(Me.tableTAX.MAX1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAX2Null() As Boolean
            Return Me.IsNull(Me.tableTAX.MAX2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAX2Null()
            Me(Me.tableTAX.MAX2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAX3Null() As Boolean
            Return Me.IsNull(Me.tableTAX.MAX3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAX3Null()
            Me(Me.tableTAX.MAX3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAX4Null() As Boolean
            Return Me.IsNull(Me.tableTAX.MAX4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAX4Null()
            Me(Me.tableTAX.MAX4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAX5Null() As Boolean
            Return Me.IsNull(Me.tableTAX.MAX5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAX5Null()
            Me(Me.tableTAX.MAX5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAX6Null() As Boolean
            Return Me.IsNull(Me.tableTAX.MAX6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAX6Null()
            Me(Me.tableTAX.MAX6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAX7Null() As Boolean
            Return Me.IsNull(Me.tableTAX.MAX7Column)
        End Function
        
    End Class
    
End Class
