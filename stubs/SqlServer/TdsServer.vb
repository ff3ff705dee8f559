' Stand-in SQL Server, since none can be had here: a small TDS server for the wizard's SqlClient
' connections. It speaks the part of TDS that the client sends (PRELOGIN without encryption,
' LOGIN7, SQL batch) and runs each batch as it is sent on a SQLite file: Database=NAME opens
' NAME.db in the data folder. It takes the one login given at its start.
'   mono SqlServer.exe DATAFOLDER USER PASSWORD [PORT]    (port 1433 by default, 0 for any free one)
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Mono.Data.Sqlite

Module TdsServer
    Friend DataFolder As String
    Friend LoginUser As String
    Friend LoginPassword As String

    Sub Main(ByVal args() As String)
        DataFolder = args(0)
        LoginUser = args(1)
        LoginPassword = args(2)
        Dim objListener As New TcpListener(IPAddress.Loopback, If(args.Length > 3, CInt(args(3)), 1433))
        objListener.Start()
        Console.WriteLine("Listening on 127.0.0.1," & CType(objListener.LocalEndpoint, IPEndPoint).Port)
        Do
            Dim objSession As New TdsSession(objListener.AcceptTcpClient())
            Dim objThread As New Thread(AddressOf objSession.Run)
            objThread.IsBackground = True
            objThread.Start()
        Loop
    End Sub
End Module

Friend Class TdsSession
    Private Const cPRELOGIN As Byte = &H12, cLOGIN7 As Byte = &H10, cSQLBATCH As Byte = &H1, cATTENTION As Byte = &H6
    Private Const cDONE_MORE As UShort = &H1, cDONE_ERROR As UShort = &H2, cDONE_COUNT As UShort = &H10, cDONE_ATTN As UShort = &H20

    Private ReadOnly m_objClient As TcpClient
    Private ReadOnly m_objStream As NetworkStream
    Private m_objDatabase As SqliteConnection

    Public Sub New(ByVal objClient As TcpClient)
        m_objClient = objClient
        m_objStream = objClient.GetStream()
    End Sub

    Public Sub Run()
        Try
            Dim bytType As Byte
            Dim bytMessage() As Byte = Nothing
            Do While ReadMessage(bytType, bytMessage)
                Select Case bytType
                    Case cPRELOGIN
                        SendPreLogin()
                    Case cLOGIN7
                        If Not Login(bytMessage) Then Exit Do
                    Case cSQLBATCH
                        RunBatch(bytMessage)
                    Case cATTENTION
                        Dim objTokens As New BinaryWriter(New MemoryStream())
                        Done(objTokens, cDONE_ATTN, 0)
                        Send(objTokens)
                End Select
            Loop
        Catch ex As IOException
            ' the client went away
        Finally
            If Not m_objDatabase Is Nothing Then m_objDatabase.Close()
            m_objClient.Close()
        End Try
    End Sub

#Region "Packets"
    ''' <summary>
    ''' Reads the packets of one message up to the one marked end of message.
    ''' </summary>
    Private Function ReadMessage(ByRef bytType As Byte, ByRef bytMessage() As Byte) As Boolean
        Dim objMessage As New MemoryStream()
        Dim bytHeader(7) As Byte
        Do
            If Not ReadExactly(bytHeader) Then Return False
            bytType = bytHeader(0)
            Dim bytPayload((bytHeader(2) * 256 + bytHeader(3)) - 9) As Byte
            If Not ReadExactly(bytPayload) Then Return False
            objMessage.Write(bytPayload, 0, bytPayload.Length)
        Loop Until (bytHeader(1) And 1) = 1
        bytMessage = objMessage.ToArray()
        Return True
    End Function

    Private Function ReadExactly(ByVal bytBuffer() As Byte) As Boolean
        Dim intRead As Integer = 0
        Do While intRead < bytBuffer.Length
            Dim intCount As Integer = m_objStream.Read(bytBuffer, intRead, bytBuffer.Length - intRead)
            If intCount = 0 Then Return False
            intRead += intCount
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Sends the tokens written so far as a tabular result, in packets of at most 4096 bytes.
    ''' </summary>
    Private Sub Send(ByVal objTokens As BinaryWriter)
        Dim bytData() As Byte = CType(objTokens.BaseStream, MemoryStream).ToArray()
        Dim intOffset As Integer = 0
        Dim bytPacketID As Byte = 1
        Do
            Dim intCount As Integer = Math.Min(4088, bytData.Length - intOffset)
            Dim blnLast As Boolean = intOffset + intCount = bytData.Length
            Dim bytHeader() As Byte = {&H4, CByte(If(blnLast, 1, 0)), CByte((intCount + 8) \ 256), CByte((intCount + 8) Mod 256), 0, 0, bytPacketID, 0}
            m_objStream.Write(bytHeader, 0, 8)
            m_objStream.Write(bytData, intOffset, intCount)
            intOffset += intCount
            bytPacketID = CByte((bytPacketID + 1) Mod 256)
            If blnLast Then Exit Do
        Loop
    End Sub
#End Region

#Region "Login"
    ''' <summary>
    ''' Answers that this server supports no encryption, so the login and all that follows is plain.
    ''' </summary>
    Private Sub SendPreLogin()
        Dim objTokens As New BinaryWriter(New MemoryStream())
        ' option table: VERSION at offset 11 (6 bytes), ENCRYPTION at offset 17 (1 byte), terminator
        objTokens.Write(New Byte() {&H0, 0, 11, 0, 6, &H1, 0, 17, 0, 1, &HFF})
        objTokens.Write(New Byte() {11, 0, 0, 0, 0, 0})
        objTokens.Write(CByte(&H2)) ' ENCRYPT_NOT_SUP
        Send(objTokens)
    End Sub

    Private Function Login(ByVal bytLogin() As Byte) As Boolean
        Dim strUser As String = LoginText(bytLogin, 40)
        Dim bytPassword() As Byte = Encoding.Unicode.GetBytes(LoginText(bytLogin, 44))
        For i As Integer = 0 To bytPassword.Length - 1
            ' LOGIN7 carries the password with each byte's nibbles swapped and XORed with A5.
            Dim b As Integer = bytPassword(i) Xor &HA5
            bytPassword(i) = CByte(((b << 4) Or (b >> 4)) And &HFF)
        Next
        Dim strDatabase As String = LoginText(bytLogin, 68)

        If Not String.Equals(strUser, LoginUser, StringComparison.OrdinalIgnoreCase) OrElse Encoding.Unicode.GetString(bytPassword) <> LoginPassword Then
            Return Refuse(18456, 14, "Login failed for user '" & strUser & "'.")
        End If

        ' A login that names no database lands in an empty master database.
        Dim strFile As String = ":memory:"
        If strDatabase.Length = 0 Then
            strDatabase = "master"
        Else
            strFile = Path.Combine(DataFolder, strDatabase & ".db")
            If Not File.Exists(strFile) Then
                Return Refuse(4060, 11, "Cannot open database """ & strDatabase & """ requested by the login. The login failed.")
            End If
        End If
        m_objDatabase = New SqliteConnection("Data Source=" & strFile)
        m_objDatabase.Open()

        ' ENVCHANGE: the database is now strDatabase
        Dim objTokens As New BinaryWriter(New MemoryStream())
        Dim objBody As New BinaryWriter(New MemoryStream())
        objBody.Write(CByte(1))
        BVarChar(objBody, strDatabase)
        BVarChar(objBody, "master")
        Token(objTokens, &HE3, objBody)
        ' LOGINACK: SQL interface, TDS 7.4, program name and version 11.0
        objBody = New BinaryWriter(New MemoryStream())
        objBody.Write(New Byte() {1, &H74, 0, 0, 4})
        BVarChar(objBody, "SQLite TDS stand-in")
        objBody.Write(New Byte() {11, 0, 0, 0})
        Token(objTokens, &HAD, objBody)
        Done(objTokens, 0, 0)
        Send(objTokens)
        Return True
    End Function

    ''' <summary>
    ''' Sends the error that refuses the login; the session ends after it.
    ''' </summary>
    Private Function Refuse(ByVal intNumber As Integer, ByVal bytClass As Byte, ByVal strMessage As String) As Boolean
        Dim objTokens As New BinaryWriter(New MemoryStream())
        ErrorToken(objTokens, intNumber, bytClass, strMessage)
        Done(objTokens, cDONE_ERROR, 0)
        Send(objTokens)
        Return False
    End Function

    ''' <summary>
    ''' A LOGIN7 text field: its offset and length in characters stand at intField.
    ''' </summary>
    Private Shared Function LoginText(ByVal bytLogin() As Byte, ByVal intField As Integer) As String
        Return Encoding.Unicode.GetString(bytLogin, BitConverter.ToUInt16(bytLogin, intField), BitConverter.ToUInt16(bytLogin, intField + 2) * 2)
    End Function
#End Region

#Region "SQL batch"
    ''' <summary>
    ''' Runs the batch text on SQLite as it is and sends back each result set, or the error.
    ''' </summary>
    Private Sub RunBatch(ByVal bytBatch() As Byte)
        ' The batch starts with ALL_HEADERS, whose first DWORD is its total length.
        Dim intHeaders As Integer = BitConverter.ToInt32(bytBatch, 0)
        Dim strSQL As String = Encoding.Unicode.GetString(bytBatch, intHeaders, bytBatch.Length - intHeaders)
        Dim objTokens As New BinaryWriter(New MemoryStream())
        Try
            Using objCommand As New SqliteCommand(strSQL, m_objDatabase), objReader As SqliteDataReader = objCommand.ExecuteReader()
                Dim intResults As Integer = 0
                Do
                    If objReader.FieldCount > 0 Then
                        WriteResult(objTokens, objReader)
                        intResults += 1
                    End If
                Loop While objReader.NextResult()
                If intResults = 0 Then
                    Done(objTokens, cDONE_COUNT, Math.Max(0, objReader.RecordsAffected))
                Else
                    Done(objTokens, 0, 0)
                End If
            End Using
        Catch ex As Exception
            objTokens = New BinaryWriter(New MemoryStream())
            ErrorToken(objTokens, 50000, 16, ex.Message)
            Done(objTokens, cDONE_ERROR, 0)
        End Try
        Send(objTokens)
    End Sub

    ''' <summary>
    ''' COLMETADATA, one ROW a row and DONE. A column whose values are all integers comes back as
    ''' bigint, one with reals among its numbers as float, any other as nvarchar; NULL stays NULL.
    ''' </summary>
    Private Sub WriteResult(ByVal objTokens As BinaryWriter, ByVal objReader As SqliteDataReader)
        Dim colRows As New List(Of Object())
        Do While objReader.Read()
            Dim objRow(objReader.FieldCount - 1) As Object
            objReader.GetValues(objRow)
            colRows.Add(objRow)
        Loop

        Dim bytTypes(objReader.FieldCount - 1) As Byte
        objTokens.Write(CByte(&H81))
        objTokens.Write(CUShort(objReader.FieldCount))
        For i As Integer = 0 To objReader.FieldCount - 1
            bytTypes(i) = &H26 ' INTN
            For Each objRow As Object() In colRows
                If TypeOf objRow(i) Is Double OrElse TypeOf objRow(i) Is Single OrElse TypeOf objRow(i) Is Decimal Then
                    If bytTypes(i) = &H26 Then bytTypes(i) = &H6D ' FLTN
                ElseIf Not IsDBNull(objRow(i)) AndAlso Not IsInteger(objRow(i)) Then
                    bytTypes(i) = &HE7 ' NVARCHAR
                End If
            Next
            Dim intColumn As Integer = i
            If colRows.All(Function(r) IsDBNull(r(intColumn))) Then bytTypes(i) = &HE7
            objTokens.Write(0UI)                 ' user type
            objTokens.Write(CUShort(1))          ' flags: nullable
            objTokens.Write(bytTypes(i))
            If bytTypes(i) = &HE7 Then
                objTokens.Write(CUShort(8000))
                objTokens.Write(New Byte() {&H9, &H4, &HD0, &H0, &H34}) ' collation: Latin1 general, case-insensitive
            Else
                objTokens.Write(CByte(8))
            End If
            BVarChar(objTokens, objReader.GetName(i))
        Next

        For Each objRow As Object() In colRows
            objTokens.Write(CByte(&HD1))
            For i As Integer = 0 To objRow.Length - 1
                If bytTypes(i) = &HE7 Then
                    If IsDBNull(objRow(i)) Then
                        objTokens.Write(&HFFFFUS)
                    Else
                        Dim bytText() As Byte = Encoding.Unicode.GetBytes(Convert.ToString(objRow(i)))
                        objTokens.Write(CUShort(bytText.Length))
                        objTokens.Write(bytText)
                    End If
                ElseIf IsDBNull(objRow(i)) Then
                    objTokens.Write(CByte(0))
                ElseIf bytTypes(i) = &H26 Then
                    objTokens.Write(CByte(8))
                    objTokens.Write(Convert.ToInt64(objRow(i)))
                Else
                    objTokens.Write(CByte(8))
                    objTokens.Write(Convert.ToDouble(objRow(i)))
                End If
            Next
        Next
        Done(objTokens, cDONE_COUNT Or cDONE_MORE, colRows.Count)
    End Sub

    Private Shared Function IsInteger(ByVal objValue As Object) As Boolean
        Return TypeOf objValue Is Long OrElse TypeOf objValue Is Integer OrElse TypeOf objValue Is Short OrElse TypeOf objValue Is Byte OrElse TypeOf objValue Is Boolean
    End Function
#End Region

#Region "Tokens"
    Private Shared Sub Done(ByVal objTokens As BinaryWriter, ByVal intStatus As UShort, ByVal lngCount As Long)
        objTokens.Write(CByte(&HFD))
        objTokens.Write(intStatus)
        objTokens.Write(CUShort(&HC1))
        objTokens.Write(lngCount)
    End Sub

    Private Shared Sub ErrorToken(ByVal objTokens As BinaryWriter, ByVal intNumber As Integer, ByVal bytClass As Byte, ByVal strMessage As String)
        Dim objBody As New BinaryWriter(New MemoryStream())
        objBody.Write(intNumber)
        objBody.Write(CByte(1)) ' state
        objBody.Write(bytClass)
        objBody.Write(CUShort(strMessage.Length))
        objBody.Write(Encoding.Unicode.GetBytes(strMessage))
        BVarChar(objBody, "127.0.0.1")
        BVarChar(objBody, "")
        objBody.Write(1) ' line number
        Token(objTokens, &HAA, objBody)
    End Sub

    ''' <summary>
    ''' A token whose body is preceded by its length in two bytes.
    ''' </summary>
    Private Shared Sub Token(ByVal objTokens As BinaryWriter, ByVal bytToken As Byte, ByVal objBody As BinaryWriter)
        Dim bytBody() As Byte = CType(objBody.BaseStream, MemoryStream).ToArray()
        objTokens.Write(bytToken)
        objTokens.Write(CUShort(bytBody.Length))
        objTokens.Write(bytBody)
    End Sub

    Private Shared Sub BVarChar(ByVal objTokens As BinaryWriter, ByVal strText As String)
        objTokens.Write(CByte(strText.Length))
        objTokens.Write(Encoding.Unicode.GetBytes(strText))
    End Sub
#End Region
End Class
