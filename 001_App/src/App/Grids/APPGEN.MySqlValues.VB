Namespace MySqlValues
    Friend NotInheritable Class DoubleValue
        Inherits MySql.Data.Types.MySqlValue
        ' Methods

        Private mValue As Double
        Sub New()
            MyBase.New()
            Me.dbType = System.Data.DbType.Double
            Me.mySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Double
        End Sub

        Friend Overrides Sub WriteValue(ByVal writer As Messages.PacketWriter, ByVal binary As Boolean, ByVal data As Object, ByVal length As Int32)
            Dim val As Double = Convert.ToDouble(data)
            If binary Then
                writer.WriteBytes(BitConverter.GetBytes(val))
            Else
                writer.WriteText(val.ToString("R", numberFormat))
            End If
        End Sub

        Public Shared ReadOnly Property MaximumValue() As Double
            Get
                Return Double.Parse(Double.MaxValue.ToString("G"))
            End Get
        End Property

        Public Shared ReadOnly Property MinimumValue() As Double
            Get
                Return Double.Parse(Double.MinValue.ToString("G"))
            End Get
        End Property

        Public Property Value() As Double
            Get
                Return Me.mValue
            End Get
            Set(ByVal Value As Double)
                Me.mValue = Value
                Me.objectValue = Value
            End Set
        End Property

        Friend Overrides ReadOnly Property ValueType() As System.Type
            Get
                Return GetType(Double)
            End Get
        End Property

        Friend Overrides Function TypeName() As String
            Return "float"
        End Function

        Friend Overrides Function ReadValue(ByVal reader As Messages.PacketReader, ByVal length As Int64) As MySql.Data.Types.MySqlValue
            If length = -1 Then
                Dim buff As Byte() = New Byte(7) {}
                reader.ReadBytes(buff, 0, 8)
                Me.Value = BitConverter.ToDouble(buff, 0)
            Else
                Dim vs As String = reader.ReadText(length)
                Me.Value = ParseDouble(vs)
            End If
            Return Me
        End Function

        Private Function ParseDouble(ByVal text As String) As Double
            Dim d As Double = 0
            If Not Double.TryParse(text, NumberStyles.AllowLeadingWhite Or NumberStyles.AllowTrailingWhite Or NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint Or NumberStyles.AllowThousands Or NumberStyles.AllowExponent, _
                numberFormat, d) Then

                text = text.ToLower()
                Dim keepSign As Boolean = text.StartsWith(numberFormat.NegativeSign)

                If text.IndexOf("inf") <> -1 Then
                    If keepSign Then
                        Return MinimumValue
                    End If
                    Return MaximumValue
                End If
                Return 0
            End If
            Return d
        End Function

        Friend Overloads Overrides Sub SkipValue(ByVal reader As Messages.PacketReader)
            reader.Skip(8)
        End Sub

    End Class

    Friend NotInheritable Class Int16Value
        Inherits MySql.Data.Types.MySqlValue
        ' Methods

        Private mValue As Int16
        Sub New()
            MyBase.New()
            Me.dbType = System.Data.DbType.Int16
            Me.mySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int16
        End Sub

        Friend Overrides Sub WriteValue(ByVal writer As Messages.PacketWriter, ByVal binary As Boolean, ByVal data As Object, ByVal length As Int32)
            Dim val As Int16 = Convert.ToInt16(data)
            If binary Then
                writer.WriteBytes(BitConverter.GetBytes(val))
            Else
                writer.WriteText(val.ToString(numberFormat))
            End If
        End Sub

        Public Property Value() As Int16
            Get
                Return mValue
            End Get
            Set(ByVal Value As Int16)
                mValue = Value
                Me.objectValue = Value
            End Set
        End Property

        Friend Overrides ReadOnly Property ValueType() As System.Type
            Get
                Return GetType(Int16)
            End Get
        End Property

        Friend Overrides Function TypeName() As String
            Return "smallint"
        End Function

        Friend Overrides Function ReadValue(ByVal reader As Messages.PacketReader, ByVal length As Int64) As MySql.Data.Types.MySqlValue
            Select Case length
                Case -1
                    Me.Value = CShort(reader.ReadInteger(2))
                    Exit Select
                Case Else
                    Dim vs As String = reader.ReadText(length)
                    Me.Value = Int16.Parse(vs, numberFormat)
                    Exit Select
            End Select
            Return Me
        End Function

        Friend Overloads Overrides Sub SkipValue(ByVal reader As Messages.PacketReader)
            reader.Skip(2)
        End Sub

    End Class
End Namespace

Namespace MySqlValues

    Friend NotInheritable Class StringValue
        Inherits MySql.Data.Types.MySqlValue

        ' Methods

        Sub New(ByVal text As String, ByVal sqlType As MySqlDbType)
            Me.StringContent = text

            Me.mySqlDbType = sqlType
        End Sub

        Private Function EscapeText(ByVal text As String) As String
            text = text.Replace(Chr(92), Chr(92) & Chr(92))
            text = text.Replace(ChrW(0), Chr(92) & "0")
            text = text.Replace(ChrW(&H27), ChrW(&H27) & ChrW(&H27))
            Return text
        End Function

        Friend Overrides Sub WriteValue(ByVal writer As Messages.PacketWriter, ByVal binary As Boolean, ByVal data As Object, ByVal length As Int32)
            Dim vs As String = data.ToString()
            If (length > 0) AndAlso (vs.Length > length) Then
                vs = vs.Substring(0, length)
            End If

            If Not binary Then
                writer.WriteText("'" + Me.EscapeText(vs) + "'")
            Else
                writer.WriteLengthText(vs)
            End If
        End Sub

        Public Property StringContent() As String
            Get
                Return (TryCast(Me.objectValue, String))
            End Get
            Set(ByVal Value As String)
                Me.objectValue = Value
            End Set
        End Property

        Friend Overrides ReadOnly Property ValueType() As System.Type
            Get
                Return GetType(String)
            End Get
        End Property

        Friend Overrides Function TypeName() As String
            Select Case Me.mySqlDbType
                Case MySql.Data.MySqlClient.MySqlDbType.Enum
                    Return "enum"
                Case MySql.Data.MySqlClient.MySqlDbType.Set
                    Return "set"
            End Select
            Return "char"
        End Function

        Friend Overrides Function ReadValue(ByVal reader As Messages.PacketReader, ByVal length As Int64) As MySql.Data.Types.MySqlValue
            Dim vs As String = String.Empty
            If length <> -1 Then
                vs = reader.ReadText(length)
            Else
                vs = reader.ReadLengthText()
            End If
            Return New StringValue(vs, Me.mySqlDbType)
        End Function

        Friend Overloads Overrides Sub SkipValue(ByVal reader As Messages.PacketReader)
            Dim fieldLength As Int64 = reader.ReadFieldLength()
            reader.Skip(fieldLength)
        End Sub
    End Class

End Namespace
