Imports System.Text

''' <summary>
''' Static helpers that convert between CLR types, DBNull, Nothing and nullable values, and build
''' SQL literal text or a self-delimiting parameter string.
''' </summary>
Public NotInheritable Class cls_MKTypeConverter


#Region "Methods"

	''' <summary>
	''' Converts the specified value to a different type
	''' </summary>
	''' <param name="Obj">An object of a type that can be converted to the target type</param>
	''' <param name="T">A System.Type object that represents the target type</param>
	''' <returns>The converted object</returns>
	''' <remarks>
	''' This method is an extended Convert.ChangeType
	''' 1. Conversion between an enumeration and its underlying type is supported
	''' 2. Conversion between a string and any object that has a TypeConverter is supported
	''' 3. Convert.ChangeType is used for conversions between basic types
	''' 
	''' Example: 
	''' ConvertTo(True, GetType(Integer))
	''' returns 1
	''' </remarks>
	Public Shared Function ConvertTo(ByVal Obj As Object, ByVal T As Type) As Object
		' Nothing and DBNull both convert to Nothing, whatever the target type is.
		If (Obj Is Nothing = True) Or (TypeOf Obj Is DBNull = True) Then
			Return Nothing
		ElseIf Equals(Obj.GetType, T) Then
			Return Obj
		End If

		Dim valueTypeCode As TypeCode = Type.GetTypeCode(T)
		Dim objTypeCode As TypeCode = Type.GetTypeCode(Obj.GetType)

		' Enums and non-primitive types go through a string: the value is parsed if it is a
		' string, and otherwise it is first converted to a string.
		If valueTypeCode = TypeCode.Object Or objTypeCode = TypeCode.Object Or T.IsEnum Or Obj.GetType.IsEnum Then


			If TypeOf Obj Is String Then   ' The source value needs to be parsed

				If T.IsEnum Then  ' The source value is a valid enumeration name
					Return [Enum].Parse(T, CStr(Obj))
				Else              ' Pitfall: this method might not be idempotent
					Return System.ComponentModel.TypeDescriptor.GetConverter(T).ConvertFromString(CStr(Obj))
				End If

			Else  ' Here source and target types are different: try to convert to string

				If T.IsEnum Then ' Source is not a string and target is an enum
					' First convert to string, then parse the Enum
					' Pitfall: the source value might not be a valid enumeration value
					Return [Enum].Parse(T, CStr(ConvertTo(Obj, GetType(String))))

				Else
					' Use the "universal" type converter
					' Pitfall: this method might not be idempotent
					Dim tc As System.ComponentModel.TypeConverter = System.ComponentModel.TypeDescriptor.GetConverter(Obj.GetType)

					If Not TypeOf tc Is System.ComponentModel.ExpandableObjectConverter Then
						' Use the converter only if it can really convert to this Type
						' (this excludes ExpandableObjectConverters - the result of their
						' ConvertToString method is the string representation of the Type)
						Return ConvertTo(tc.ConvertToString(Obj), T)
					Else
						Throw New InvalidCastException("ExpandableObjectConverter is not allowed for Converting")
					End If
				End If
			End If

		Else  ' converting between .NET basic types
			' ChangeType converts with the current culture.
			Return Convert.ChangeType(Obj, valueTypeCode)
		End If

	End Function

	Public Shared Function N2V(ByVal NV As Nullable(Of Decimal), Optional ByVal NullValue As Decimal = 0) As Decimal
		If NV.HasValue Then Return NV.Value Else Return NullValue
	End Function

	Public Shared Function N2V(ByVal NV As Nullable(Of Date), Optional ByVal NullValue As Object = Nothing) As Date
		If NV.HasValue Then
			Return NV.Value
		Else
			' Without a fallback, an empty date becomes Date.MinValue.
			If NullValue Is Nothing Then NullValue = Date.MinValue
			Return CDate(NullValue)
		End If

	End Function

	Public Shared Function N2V(ByVal NV As Nullable(Of Integer), Optional ByVal NullValue As Integer = 0) As Integer
		If NV.HasValue Then Return NV.Value Else Return NullValue
	End Function

	Public Shared Function NullableDateTime_ToNothing(ByVal DT As DateTime?) As Object
		If Not DT.HasValue Then Return Nothing Else Return DT.Value
	End Function

	Public Shared Function NullableInt32_ToNothing(ByVal [Int] As Int32?) As Object
		If Not [Int].HasValue Then Return Nothing Else Return [Int].Value
	End Function

	Public Shared Function isVal(ByVal val As Object, ByVal ParamArray toCheck() As Object) As Boolean
		Dim IN_List As New List(Of Object)
		For intI = 0 To toCheck.Length - 1
			Try
				Dim toCheck_val As Object = toCheck(intI)
				If Not String.IsNullOrEmpty(NZ(toCheck(intI), "")) Then
					' The markers are compared case-sensitively. They let string arguments stand
					' for DBNull or Nothing.
					If String.Compare(CStr(toCheck(intI)), "<DBNULL>", False) = 0 Then toCheck_val = DBNull.Value
					If String.Compare(CStr(toCheck(intI)), "<NOTHING>", False) = 0 Then toCheck_val = Nothing
					If String.Compare(CStr(toCheck(intI)), "<NULL>", False) = 0 Then toCheck_val = Nothing
				End If


				Dim Type_CompareIn As TypeCode = TypeCode.Empty
				If Not (val Is Nothing) Then Type_CompareIn = Type.GetTypeCode(val.GetType)
				' Null candidates, and all candidates when val is null, are kept as they are. Any
				' other candidate is converted to val's type, because IndexOf uses Equals, and
				' Equals is false across types (Integer 1 against Long 1).
				If (toCheck_val Is DBNull.Value) Or (TypeOf toCheck_val Is DBNull) Or (toCheck_val Is Nothing) Or (Type_CompareIn = TypeCode.Empty) Or (TypeOf val Is DBNull) Then
					IN_List.Add(toCheck_val)
				Else
					IN_List.Add(ConvertTo(toCheck_val, val.GetType))
				End If

			Catch ex As Exception

			End Try
		Next
		' When val is Nothing, it matches a Nothing candidate such as "<NULL>".
		Return Array.IndexOf(IN_List.ToArray, val) > -1
	End Function

	Public Shared Function isNULL(ByVal Val As Object) As Boolean
		If TypeOf Val Is DBNull Then Return True
		If Val Is Nothing Then Return True
		Return False
	End Function

	Public Shared Function isNULL_orEmpty(ByVal val As Object) As Boolean
		If isNULL(val) = True Then Return True
		If TypeOf val Is String Then
			If String.IsNullOrEmpty(CStr(val)) = True Then
				Return True
			End If
		End If
		Return False
	End Function


	''' <summary>
	''' Is val = 0 return Nothing, else val
	''' </summary>
	''' <param name="val"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Shared Function ZeroToNull_I(ByVal val As Integer) As Integer?
		If val = 0 Then Return Nothing
		Return val
	End Function

	''' <summary>
	''' NULL wird auf 0 gesetzt
	''' </summary>
	''' <param name="val"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Shared Function NullToZero_I(ByVal val As Object) As Integer
		If TypeOf val Is DBNull Then
			Return 0
		End If

		If val Is Nothing Then
			Return 0
		End If

		Return Convert.ToInt32(val)
	End Function


	Public Shared Function NullToFalse_B(ByVal ABool As Object) As Boolean
		If TypeOf ABool Is DBNull Then
			Return False
		End If

		If ABool Is Nothing Then
			Return False
		End If

		Return Convert.ToBoolean(ABool)
	End Function

	''' <summary>
	''' Is str=""->Nothing, else the decimal value of str
	''' </summary>
	''' <param name="str"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Shared Function StringToDecimal(ByVal Str As String) As Decimal?
		' Null, empty and unparsable strings all give Nothing.
		If String.IsNullOrEmpty(Str) Then Return Nothing

		Try
			Return Convert.ToDecimal(Str)
		Catch ex As Exception
			Return Nothing
		End Try
	End Function

	Public Shared Function ObjectToInt32(ByVal obj As Object) As Integer?
		If obj Is Nothing Then Return Nothing
		If TypeOf obj Is DBNull Then Return Nothing
		Return Convert.ToInt32(obj)
	End Function

	Public Shared Function ObjectToDateTime(ByVal obj As Object) As Date?
		If obj Is Nothing Then Return Nothing
		If TypeOf obj Is DBNull Then Return Nothing
		Return Convert.ToDateTime(obj)
	End Function

	Public Shared Function IsNullNothingOrEmpty(ByVal Value As Object) As Boolean
		If Microsoft.VisualBasic.IsNothing(Value) = True Then Return True
		If Microsoft.VisualBasic.IsDBNull(Value) = True Then Return True

		If TypeOf Value Is String Then
			If String.IsNullOrEmpty(CStr(Value)) = True Then Return True
		End If

		Return False
	End Function

	''' <summary>
	''' Convert value to T, if null return ValueIfNullOrNothing
	''' </summary>
	''' <param name="Value"></param>
	''' <param name="ValueIfNullOrNothing"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Shared Function NZ(Of T)(ByVal Value As Object, Optional ByVal ValueIfNullOrNothing As T = Nothing) As T
		Try
			If isNULL(Value) Then Return ValueIfNullOrNothing
			' A value that cannot be cast gives the fallback instead of an exception.
			Return CType(Value, T)
		Catch ex As Exception
			Return ValueIfNullOrNothing
		End Try
	End Function


	''' <summary>
	''' Convert Value to String, If NULL return ValueIfNullOrNothing.
	''' </summary>
	''' <param name="Value"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Shared Function NZ(ByVal Value As Object, ByVal ValueIfNullOrNothing As String) As String

		Try
			If isNULL(Value) Then Return ValueIfNullOrNothing
			Return CType(Value, String)
		Catch ex As Exception
			Return ValueIfNullOrNothing
		End Try
	End Function

	''' <summary>
	''' Return Value, If NULL return ValueIfNullOrNothing.
	''' </summary>
	''' <param name="Value"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Shared Function NZ(ByVal Value As Object, Optional ByVal ValueIfNullOrNothing As Object = Nothing) As Object
		Try
			If isNULL(Value) Then Return ValueIfNullOrNothing
			Return Value
		Catch ex As Exception
			Return ValueIfNullOrNothing
		End Try
	End Function


	Public Shared Function ValueOrNothing(Of T As Structure)(ByVal Data As Nullable(Of T)) As Object
		Try
			'-- if has Value return the Value wihout Cast
			If Data.HasValue Then Return Data.Value
			' An empty nullable becomes DBNull.Value, the form that ADO.NET parameters expect for
			' NULL.
			Return DBNull.Value
		Catch ex As Exception
			Return DBNull.Value
		End Try

	End Function


	Public Shared Function ValueOrNothing(Of T As Structure)(ByVal Value As Object) As Nullable(Of T)
		Dim defaultValue As T
		Try
			'-- if Value = DBNull return Nothing else Cast
			If Value Is DBNull.Value Then Return Nothing
			' When the conversion fails, the result is a nullable holding T's default value (0 for
			' Integer), not an empty nullable.
			Return CType(Value, Nullable(Of T))

		Catch ex As Exception
			Return New Nullable(Of T)(defaultValue)
		End Try
	End Function

	Public Shared Function ValueOrNull(ByVal Data As String) As Object
		Try
			If IsNothing(Data) Then Return DBNull.Value
			Return Data
		Catch ex As Exception
			Return DBNull.Value
		End Try
	End Function

	Public Shared Function StringOrNothing(ByVal Value As Object) As String
		Try
			If Value Is DBNull.Value Then Return Nothing
			' DBNull gives Nothing. Nothing itself throws on ToString and so gives "".
			Return Value.ToString
		Catch ex As Exception
			Return ""
		End Try
	End Function

	Public Shared Function Min(Of T As IComparable(Of T))(ByVal ParamArray Parameter() As T) As T
		' An empty array throws. When values tie, the first one is kept.
		If Parameter.GetLowerBound(0) > Parameter.GetUpperBound(0) Then
			Throw New ArgumentException()
		End If

		Dim x As Integer
		Dim sMin As T = Parameter(Parameter.GetLowerBound(0))

		For x = Parameter.GetLowerBound(0) + 1 To Parameter.GetUpperBound(0)
			If Parameter(x).CompareTo(sMin) < 0 Then sMin = Parameter(x)
		Next

		Return sMin
	End Function

	Public Shared Function Max(Of T As IComparable(Of T))(ByVal ParamArray Parameter() As T) As T
		' An empty array throws. When values tie, the first one is kept.
		If Parameter.GetLowerBound(0) > Parameter.GetUpperBound(0) Then
			Throw New ArgumentException()
		End If

		Dim x As Integer
		Dim sMax As T = Parameter(Parameter.GetLowerBound(0))

		For x = Parameter.GetLowerBound(0) + 1 To Parameter.GetUpperBound(0)
			If Parameter(x).CompareTo(sMax) > 0 Then sMax = Parameter(x)
		Next

		Return sMax
	End Function

	Public Shared Function GetCompositeItemStringFromColumn(ByVal dtSrcTable As System.Data.DataTable, ByVal strColName As String, ByVal strDelimiter As String) As String
		Dim strRtn As String = ""
		Try

			For Each dr As DataRow In dtSrcTable.Rows

				strRtn &= dr(strColName).ToString & strDelimiter
			Next

			' The trailing delimiter is removed only when the text is longer than the delimiter.
			' Rows "a" and "b" with "," give "a,b", but a single empty value leaves ",".
			If strRtn.Length > strDelimiter.Length Then
				strRtn = strRtn.Remove(strRtn.Length - strDelimiter.Length, strDelimiter.Length)
			End If

		Catch ex As Exception
			' A missing column or a null table gives "".
			Return ""
		End Try

		Return strRtn
	End Function

	Public Shared Function getSQLFormat(ByVal Value As Object) As String
		Dim tempStr As String = ""
		Dim tmpDate As Date
		Try

			'-- Bei NULL => NULL returnieren
			If IsNothing(Value) = True Then Return "NULL"
			If Value Is DBNull.Value Then Return "NULL"

			'-- Guid->String
			If TypeOf Value Is Guid Then Return "'" & CType(Value, Guid).ToString.Replace("'", "''") & "'"

			Select Case VarType(Value)
				Case VariantType.Boolean
					' Abs makes True always 1, whatever sign the Boolean-to-Integer conversion
					' gives. False becomes 0.
					tempStr = Math.Abs(Convert.ToInt32(Value)).ToString
				Case VariantType.Date
					'-- Value vom Typ Date
					tmpDate = Convert.ToDateTime(Value)
					' A value whose time part is midnight is written without a time. Any other
					' value uses the sortable "s" pattern.
					If tmpDate.TimeOfDay = TimeSpan.FromSeconds(0) Then
						tempStr = "'" & Format(tmpDate, "yyyMMdd") & "'"
					Else
						tempStr = "'" & Format(tmpDate, "s") & "'"
					End If
				Case VariantType.Short, VariantType.Integer, VariantType.Single, VariantType.Double, VariantType.Currency, VariantType.Decimal, VariantType.Byte, VariantType.Long
					' Str(2.5) gives " 2.5", so after Trim the literal is "2.5", whatever the
					' current culture is.
					tempStr = Trim(Str(Convert.ToDouble(Value)))
				Case VariantType.String, VariantType.Char
					' Quotes are doubled so the value stays one literal. O'Brien becomes
					' 'O''Brien'.
					tempStr = "'" & Value.ToString.Replace("'", "''") & "'"
			End Select
			' Types matched by no Case give "", and so does any exception.
			Return tempStr
		Catch ex As Exception
			Return ""
		End Try

	End Function

	Public Shared Function getSQLParameter(ByVal ParamArray Parameter() As Object) As String
		Dim sbReturn As New StringBuilder("")

		Try
			'-- Alle Parameter aneinanderreihen und trennen
			For I As Integer = Parameter.GetLowerBound(0) To Parameter.GetUpperBound(0)
				' Every value gets a ", " prefix, and the first two characters are then removed.
				' With no parameters the result is "".
				sbReturn.Append(", ")
				sbReturn.Append(getSQLFormat(Parameter(I)))
			Next

			'-- Füllkommata entfernen
			If sbReturn.Length > 0 Then sbReturn.Remove(0, 2)
			Return sbReturn.ToString

		Catch ex As Exception

			Return ""
		End Try
	End Function

	Public Shared Function getSQLParameter_FromArray(ByVal Parameter() As Object) As String
		Dim sbReturn As New System.Text.StringBuilder("")

		Try

			'-- Alle Parameter aneinanderreihen und trennen
			For I As Integer = Parameter.GetLowerBound(0) To Parameter.GetUpperBound(0)
				sbReturn.Append(", ")
				sbReturn.Append(getSQLFormat(Parameter(I)))
			Next

			' -- Füllkommata entfernen
			If sbReturn.Length > 0 Then sbReturn.Remove(0, 2)
			Return sbReturn.ToString

		Catch ex As Exception
			Return ""
		End Try

	End Function

	Public Shared Function getSQLParameter_FromArrayList(ByVal Parameter As ArrayList) As String
		Dim sbReturn As New System.Text.StringBuilder("")

		Try
			'-- Alle Parameter aneinanderreihen und trennen
			For I As Integer = 0 To Parameter.Count - 1
				sbReturn.Append(", ")
				sbReturn.Append(getSQLFormat(Parameter(I)))
			Next

			' -- Füllkommata entfernen
			If sbReturn.Length > 0 Then sbReturn.Remove(0, 2)
			Return sbReturn.ToString

		Catch ex As Exception
			Return ""
		End Try
	End Function

	''' <summary>
	''' Setzt Paramter, so dass diese von XXXXFromString interprediert werden können.
	''' </summary>
	''' <param name="Parameter"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Shared Function setParameterToString(ByVal ParamArray Parameter() As Object) As String
		Dim sReturn As String = ""

		Try
			Dim Max% = UBound(Parameter)
			Dim bSem As Boolean
			Dim strParam() As String
			' With no parameters the encoded string is "".
			If Max >= 0 Then
				ReDim strParam(Max)

				For I = 0 To Max
					If IsNothing(Parameter(I)) Then
						strParam(I) = "NULL"
					ElseIf Parameter(I) Is DBNull.Value Then
						strParam(I) = "NULL"
					Else
						Select Case VarType(Parameter(I))
							Case VariantType.Boolean
								strParam(I) = "Bool:" & Math.Abs(Convert.ToInt32(Parameter(I))).ToString
							Case VariantType.Date
								Dim D As Date = Convert.ToDateTime(Parameter(I))
								strParam(I) = "Date:" & Format(D, "s")
							Case VariantType.Byte
								' Str always writes "." as the decimal point and puts a leading
								' blank before non-negative numbers. Trim removes that blank.
								Dim D As Double = Convert.ToDouble(Parameter(I))
								strParam(I) = "Byte:" & Trim(Str(D))
							Case VariantType.Currency
								Dim D As Double = Convert.ToDouble(Parameter(I))
								strParam(I) = "Curr:" & Trim(Str(D))
							Case VariantType.Decimal
								Dim D As Double = Convert.ToDouble(Parameter(I))
								strParam(I) = "Dec:" & Trim(Str(D))
							Case VariantType.Double
								Dim D As Double = Convert.ToDouble(Parameter(I))
								strParam(I) = "Dbl:" & Trim(Str(D))
							Case VariantType.Integer
								Dim D As Double = Convert.ToDouble(Parameter(I))
								strParam(I) = "Int:" & Trim(Str(D))
							Case VariantType.Long
								Dim D As Double = Convert.ToDouble(Parameter(I))
								strParam(I) = "Long:" & Trim(Str(D))
							Case VariantType.Short
								Dim D As Double = Convert.ToDouble(Parameter(I))
								strParam(I) = "Shrt:" & Trim(Str(D))
							Case VariantType.Single
								Dim D As Double = Convert.ToDouble(Parameter(I))

								strParam(I) = "Sgl:" & Trim(Str(D))
							Case VariantType.Char
								strParam(I) = "Char:" & Parameter(I).ToString
							Case VariantType.String
								strParam(I) = "Str:" & Parameter(I).ToString
							Case Else
								' Types with no tag are stored as "NULL" and decode to Nothing.
								strParam(I) = "NULL"
						End Select
					End If
					' A single semicolon in any value is enough to switch to the longer delimiter.
					If strParam(I).Contains(";") = True Then bSem = True
				Next

				If bSem Then
					sReturn = "sem#&!"
				Else
					sReturn = ";"
				End If

				' The delimiter keeps growing by ";" until no encoded value contains it, so Split
				' cannot cut a value apart. Because of the extra ";" added first, the long form is
				' at least "sem#&!;".
				Do While bSem
					sReturn = sReturn & ";"
					bSem = False
					For I = 0 To Max
						If strParam(I).Contains(sReturn) = True Then
							bSem = True
							Exit For
						End If
					Next
				Loop

				' The output is the delimiter length, then the delimiter, then the encoded values.
				' Example: (5, "a") becomes "Int:5" and "Str:a", which gives "1;Int:5;Str:a".
				' getParameterFromString reads it back in that layout.
				sReturn = Len(sReturn).ToString & sReturn & Join(strParam, sReturn)

				Return sReturn
			Else
				Return ""
			End If
		Catch ex As Exception
			Return ""
		End Try
	End Function

	Public Shared Function getParameterFromString(ByVal sParameter As String, ByVal iPosition As Integer) As Object

		Try
			'-- Wenn kein String übergeben wurde, Fehler
			If sParameter Is Nothing Then Return Nothing

			'-- Wenn ein leerer String übergeben wurde, einen Fehler zurückgeben
			If sParameter = "" Then Return Nothing


			'--Wenn R_value nicht beim Wert 0 beginnt, wurde kein Parameter ermittelt und es wird Fehler zurückgegeben
			If IsNumeric(Mid(sParameter, 1, 1)) = False Then Return Nothing

			' The leading digits give the delimiter length. For "1;Int:5;Str:a" the loop stops at
			' L = 2, R becomes 1, the delimiter is ";", and the text from position 3 on is split.
			Dim L% = 1,  '-- Länge der Daten für die Länge des trennzeichen
				R% = 0,  '-- Länge des Trennzeichens
				sParam() As String, '-- Parameter (Schlüssel) als Array
				Del As String  '-- Trennzeichen

			'-- Länge des Trennzeichens ermitteln
			Do Until IsNumeric(Mid(sParameter, L, 1)) = False
				L += 1
			Loop
			R = Convert.ToInt32(Mid(sParameter, 1, L - 1))

			'-- Trennzeichen ermitteln
			Del = Mid(sParameter, L, R)

			'-- Bereinigten Parameter Zerlegen
			sParam = Split(Mid(sParameter, L + R), Del)

			'-- Wenn der Übergebene Index Kleiner als Null oder Größer als die Anzahl der Parameter ist, Fehler
			If (iPosition < 0) OrElse (iPosition > UBound(sParam)) Then Return Nothing

			'-- Wert übernehmen
			Del = sParam(iPosition)

			'-- Paramter Wandeln
			Select Case Mid(Del, 1, 4)

				Case "Bool"
					Del = Mid(Del, 6)
					Return Convert.ToBoolean(Convert.ToInt32(Del))
				Case "Date"
					Del = Mid(Del, 6)
					Return Convert.ToDateTime(Del)
				Case "Byte"
					Del = Mid(Del, 6)
					Return Convert.ToByte(Del)
				Case "Curr"
					Del = Mid(Del, 6)
					Return Convert.ToDecimal(Del)
				Case "Dec:"
					Del = Mid(Del, 5)
					Return Convert.ToDecimal(Del)
				Case "Dbl:"
					Del = Mid(Del, 5)
					Return Convert.ToDouble(Del)
				Case "Int:"
					Del = Mid(Del, 5)
					Return Convert.ToInt32(Del)
				Case "Long"
					Del = Mid(Del, 6)
					Return Convert.ToInt64(Del)
				Case "Shrt"
					Del = Mid(Del, 6)
					Return Convert.ToInt16(Del)
				Case "Sgl:"
					Del = Mid(Del, 5)
					Return Convert.ToSingle(Del)
				Case "Char"
					Del = Mid(Del, 6)
					Return Convert.ToChar(Del)
				Case "Str:"

					Return Mid(Del, 5)

				Case Else
					Return Nothing

			End Select

		Catch ex As Exception
			Return Nothing
		End Try
	End Function

	Public Sub ReplaceDBNullWithNothing(ByVal DR As DataRow)
		For intI = 0 To (DR.ItemArray.Length - 1)
			If isNULL(DR.ItemArray(intI)) = True Then
				DR.ItemArray(intI) = Nothing
			End If
		Next

	End Sub

	Public Shared Function StrConcat(ByVal STR1 As Object, ByVal STR2 As Object) As String
		' The result is "" unless both parts are non-empty. IIf evaluates both branches before
		' choosing one.
		Return IIf((NZ(STR1, "") <> "" And NZ(STR2, "") <> ""), STR1 & STR2, "")
	End Function

	Shared Function ConvertFirstColumnToArray(ByVal dt As DataTable) As Array
		Try
			' Select() with no filter returns every row. The result holds the first column of each
			' row in row order, and is Nothing on error.
			Return System.Array.ConvertAll(Of DataRow, Object)(dt.Select(), AddressOf ConvertFirstDataRowItemToObject)
		Catch ex As Exception
			Return Nothing
		End Try
	End Function

	Private Shared Function ConvertFirstDataRowItemToObject(ByVal dr As System.Data.DataRow) As Object
		Try
			Return dr(0)
		Catch ex As Exception
			Return Nothing
		End Try
	End Function

#End Region

End Class
