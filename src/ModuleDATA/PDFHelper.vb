' Defines the data holders used for several kinds of case records and reads the document types and
' kinds that are set up for a case type. Each data class pairs plain public fields with a
' DataTable whose columns are added in its constructor. The transfer and agent-sale master classes
' each create their own detail object. FileSetting turns a comma list of values, which may be
' quoted, into separate OLE DB parameters and runs one of three joins of File_Setting with
' Doc_type, chosen by Setup_Type '2', '1' or '0'. Each query opens its own connection from the
' TBFPDBConnectionString setting, fills a new DataTable, and closes the connection when its Using
' block ends.
Imports System.Data.OleDb
Imports System.Text


Namespace ModuleDATA
#Region "報告書"

    ''' <summary>
    ''' The table's columns have the same names as the UNID, L and R fields, while REPORT_Count has
    ''' no matching column.
    ''' </summary>
    Public Class REPORT_DATA
        Public REPORT_Count As String
        Public REPORT_UNID As String
        Public REPORT_L As String
        Public REPORT_R As String
        ''' <summary>
        ''' The field initializer runs before the constructor body, so the columns are added to an
        ''' empty table that belongs to this instance alone.
        ''' </summary>
        Public REPORT_DATATable As New DataTable
        Public Sub New()
            Me.REPORT_DATATable.Columns.Add(New DataColumn("REPORT_UNID", GetType(String)))
            Me.REPORT_DATATable.Columns.Add(New DataColumn("REPORT_L", GetType(String)))
            Me.REPORT_DATATable.Columns.Add(New DataColumn("REPORT_R", GetType(String)))
        End Sub
    End Class

#End Region

#Region "簽發證書案件 "

    Public Class CERT_DATA
        Public CERT_Count As String
        Public CERT_UNID As String
        Public CERT_T As String
        Public CERT_N As String

        ''' <summary>
        ''' The dates are kept twice, as text here and as DateTime below; the DateTime fields stay
        ''' at DateTime.MinValue until they are assigned.
        ''' </summary>
        Public CERT_D As String
        Public CERT_E As String
        Public CERT_D_DateTime As DateTime
        Public CERT_E_DateTime As DateTime

        Public CERT_DATATable As New DataTable

        Public Sub New()
            Me.CERT_DATATable.Columns.Add(New DataColumn("CERT_UNID", GetType(String)))
            Me.CERT_DATATable.Columns.Add(New DataColumn("CERT_T", GetType(String)))
            Me.CERT_DATATable.Columns.Add(New DataColumn("CERT_N", GetType(String)))
            Me.CERT_DATATable.Columns.Add(New DataColumn("CERT_D", GetType(String)))
            Me.CERT_DATATable.Columns.Add(New DataColumn("CERT_E", GetType(String)))

            ' These typed columns let rows be sorted or filtered by real date, where the string
            ' columns above would compare as text.
            Me.CERT_DATATable.Columns.Add(New DataColumn("CERT_D_DateTime", GetType(DateTime)))
            Me.CERT_DATATable.Columns.Add(New DataColumn("CERT_E_DateTime", GetType(DateTime)))

        End Sub
    End Class

#End Region

#Region "展延案件 "

    ''' <summary>
    ''' Holds a single response string and no table.
    ''' </summary>
    Public Class POSTPONE_CASE
        Public PostponeRsp As String
    End Class

#End Region

#Region "改設計案件"

    Public Class DESIGED_DATA
        Public CompanyUID As String '廠商Key
        Public NameChinese As String '廠商名稱
        Public AddressChinese As String '廠商地址
        Public NameOfContact As String '聯絡人
        Public TelOfContact As String '電話
        Public FaxOfContact As String '傳真
        Public Email As String '電子郵件
        Public CertDate As String '受證日期
        ''' <summary>
        ''' Typed copy of CertDate; it stays at DateTime.MinValue if it is never set.
        ''' </summary>
        Public CertDate_DateTime As DateTime
    End Class

#End Region

#Region "移轉證書"

    '一筆主檔+一筆明細
    Public Class TRANS_DATA_M
        Public ApplyNo As String
        Public CompanyUID As String
        Public NameChinese As String
        Public AddressChinese As String
        Public NameOfManager As String
        Public NameOfContact As String
        Public TelOfContact As String
        Public FaxOfContact As String
        Public Email As String

        ''' <summary>
        ''' Created together with the master, so each master gets a separate detail whose table
        ''' already has the TRANS_UNID and TRANS_N columns.
        ''' </summary>
        Public thisTRANS_DATA_D As New TRANS_DATA_D '兩欄的明細
    End Class

    Public Class TRANS_DATA_D
        Public TRANS_Count As String
        Public TRANS_UNID As String
        Public TRANS_N As String

        Public TRANS_DATATable As New DataTable
        Public Sub New()
            Me.TRANS_DATATable.Columns.Add(New DataColumn("TRANS_UNID", GetType(String)))
            Me.TRANS_DATATable.Columns.Add(New DataColumn("TRANS_N", GetType(String)))
        End Sub
    End Class

#End Region

#Region "案件變更"

    Public Class CASECHANGE_DATA
        ''' <summary>
        ''' The contact fields and CASECHANGE_Count sit outside the table; only UNID, C, S, B and A
        ''' become columns.
        ''' </summary>
        Public Contact As String
        Public ContactTel As String
        Public ContactFax As String
        Public CASECHANGE_Count As String
        Public CASECHANGE_UNID As String
        Public CASECHANGE_C As String
        Public CASECHANGE_S As String
        Public CASECHANGE_B As String
        Public CASECHANGE_A As String

        Public CASECHANGE_DATATable As New DataTable
        Public Sub New()
            Me.CASECHANGE_DATATable.Columns.Add(New DataColumn("CASECHANGE_UNID", GetType(String)))

            Me.CASECHANGE_DATATable.Columns.Add(New DataColumn("CASECHANGE_C", GetType(String)))
            Me.CASECHANGE_DATATable.Columns.Add(New DataColumn("CASECHANGE_S", GetType(String)))
            Me.CASECHANGE_DATATable.Columns.Add(New DataColumn("CASECHANGE_B", GetType(String)))
            Me.CASECHANGE_DATATable.Columns.Add(New DataColumn("CASECHANGE_A", GetType(String)))
        End Sub

    End Class

#End Region

#Region "核准函"

    ''' <summary>
    ''' Holds a response string and contact details, with no table.
    ''' </summary>
    Public Class APPROVE_CASE
        Public ApprvRsp As String
        Public Contact As String
        Public ContactTel As String
        Public ContactFax As String
    End Class

#End Region

#Region "代銷合約"

    Public Class AGENT_SALE

        Public Agent_ApplyNo As String '申請書編號
        Public Agent_CompanyID As String 'LogInID
        Public Agent_NameOfManager As String
        Public Agent_NameOfContact As String
        Public Agent_NameChinese As String
        Public Agent_AddressChinese As String
        Public Agent_TelOfContact As String
        Public Agent_Email As String
        Public Agent_Date As String
        Public Agent_ProductName As String

        ''' <summary>
        ''' Created together with the sale record, so every AGENT_SALE has a separate serial list
        ''' whose table already has Agent_UNID and Agent_Serial columns.
        ''' </summary>
        Public thisAGENT_SERIAL As New AGENT_SERIAL

    End Class

    Public Class AGENT_SERIAL
        Public Agent_Count As String
        Public Agent_UNID As String
        Public Agent_Serial As String '編號

        Public AGENT_SERIAL_DATATable As New DataTable
        Public Sub New()
            Me.AGENT_SERIAL_DATATable.Columns.Add(New DataColumn("Agent_UNID", GetType(String)))
            Me.AGENT_SERIAL_DATATable.Columns.Add(New DataColumn("Agent_Serial", GetType(String)))
        End Sub
    End Class

#End Region

#Region "附件"

    Public Class Attach_File
        Public File_Count As String
        Public Attach_File_UNID As String '附件Key
        Public Doc_Type As String '文件類別
        Public Doc_Kind As String '文件種類
        Public File_Name As String '檔案名稱

        ''' <summary>
        ''' Its four columns have the same names as the fields above, except File_Count.
        ''' </summary>
        Public Attach_FileTable As New DataTable
        Public Sub New()
            Me.Attach_FileTable.Columns.Add(New DataColumn("Attach_File_UNID", GetType(String)))
            Me.Attach_FileTable.Columns.Add(New DataColumn("Doc_Type", GetType(String)))
            Me.Attach_FileTable.Columns.Add(New DataColumn("Doc_Kind", GetType(String)))
            Me.Attach_FileTable.Columns.Add(New DataColumn("File_Name", GetType(String)))
        End Sub
    End Class

    ''' <summary>
    ''' Shared lookups of the documents set up for a case type, returned as a DataTable with the
    ''' columns Doc_Type_Name, Doc_Kind_Name, Doc_Type, Doc_Kind and Case_Type, ordered by type and
    ''' kind.
    ''' </summary>
    Public Class FileSetting
        ''' <summary>
        ''' Splits on commas first, then trims each item, strips one pair of outer single quotes and
        ''' turns doubled quotes into one, and drops empty items. For example "'A1', 'B''C', ,D"
        ''' gives A1, B'C and D.
        ''' </summary>
        Private Shared Function SplitInValues(ByVal values As String) As List(Of String)
            Dim list As New List(Of String)
            ' A Nothing input is treated as an empty string, which splits into one empty item that
            ' is dropped, so the result is an empty list.
            For Each item As String In If(values, "").Split(","c)
                Dim value As String = item.Trim()
                ' A lone "'" is shorter than 2 and is kept as it is, and a value quoted on one
                ' side only keeps its quote.
                If value.Length >= 2 AndAlso value.StartsWith("'") AndAlso value.EndsWith("'") Then
                    value = value.Substring(1, value.Length - 2).Replace("''", "'")
                End If
                If value <> "" Then list.Add(value)
            Next
            Return list
        End Function

        ''' <summary>
        ''' Matches rows of Setup_Type '2' whose Setup_Value is one of the parsed codes.
        ''' </summary>
        Public Shared Function GetDataBySetup_Type1(ByVal CaseType As String, ByVal CCC_Codes As String) As DataTable
            Dim codeValues As List(Of String) = SplitInValues(CCC_Codes)
            Dim codeNames As New List(Of String)
            ' One name per value, numbered from 0; three codes give @Code0, @Code1 and @Code2.
            For i As Integer = 0 To codeValues.Count - 1
                codeNames.Add("@Code" & i)
            Next

            Dim strSQL As New StringBuilder
            strSQL.AppendLine(" Select  b.Doc_Type_Name, b.Doc_Kind_Name ,a.Doc_Type, a.Doc_Kind, a.Case_Type  ")
            strSQL.AppendLine(" From File_Setting a, Doc_type b ")
            strSQL.AppendLine(" Where a.Doc_Type = b.Doc_Type And a.Doc_Kind = b.Doc_Kind  ")
            strSQL.AppendLine(" and Case_Type = @CaseType ")
            strSQL.AppendLine(" and a.Setup_Type = '2' and ( File_Type = '0' or File_Type = '1' ) ")
            ' The IN list has one placeholder per parsed code. With no codes nothing can match, and
            ' the empty table is returned below without running "in ( )".
            strSQL.AppendLine(" and a.Setup_Value in ( " & String.Join(", ", codeNames) & " ) ")
            strSQL.AppendLine(" Order by a.Doc_Type, a.Doc_Kind ")

            Dim dt As New DataTable
            ' This early table has no columns, because Fill never runs, so callers that read
            ' columns by name must check Rows.Count first.
            If codeValues.Count = 0 Then Return dt

            Using thisOleDbConnection As New System.Data.OleDb.OleDbConnection(My.MySettings.Default.TBFPDBConnectionString),
                thisOleDbCommand As New System.Data.OleDb.OleDbCommand(strSQL.ToString(), thisOleDbConnection)
                ' Any exception is passed on to the caller, so a failure is not taken for a lookup
                ' with no matches.
                Try
                    ' OLE DB binds parameters by position, so @CaseType is added first and the
                    ' codes follow, in the same order as their placeholders in the SQL text.
                    Dim paramCaseType As New System.Data.OleDb.OleDbParameter("@CaseType", System.Data.OleDb.OleDbType.VarChar)
                    paramCaseType.Value = CaseType
                    thisOleDbCommand.Parameters.Add(paramCaseType)

                    For i As Integer = 0 To codeValues.Count - 1
                        Dim paramCode As New System.Data.OleDb.OleDbParameter(codeNames(i), System.Data.OleDb.OleDbType.VarChar)
                        paramCode.Value = codeValues(i)
                        thisOleDbCommand.Parameters.Add(paramCode)
                    Next

                    Dim thisOleDbDataAdapter As New System.Data.OleDb.OleDbDataAdapter(thisOleDbCommand)

                    ' If the connection is opened here, Fill leaves it open, and the Using block
                    ' closes and disposes it afterwards.
                    If thisOleDbConnection.State <> ConnectionState.Open Then thisOleDbConnection.Open()
                    thisOleDbDataAdapter.Fill(dt)
                Catch ex As Exception
                    ' A bare Throw passes the same exception on with its original stack trace.
                    Throw
                End Try
            End Using

            Return dt

        End Function

        ''' <summary>
        ''' Same lookup as GetDataBySetup_Type1 but for Setup_Type '1', matched against product
        ''' kinds.
        ''' </summary>
        Public Shared Function GetDataBySetup_Type2(ByVal CaseType As String, ByVal PROD_Kinds As String) As DataTable
            ' Parses PROD_Kinds with the same quote rules as the codes in GetDataBySetup_Type1 and
            ' names the placeholders @Kind0, @Kind1 and so on.
            Dim kindValues As List(Of String) = SplitInValues(PROD_Kinds)
            Dim kindNames As New List(Of String)
            For i As Integer = 0 To kindValues.Count - 1
                kindNames.Add("@Kind" & i)
            Next

            Dim strSQL As New StringBuilder
            strSQL.AppendLine(" Select b.Doc_Type_Name, b.Doc_Kind_Name  , a.Doc_Type, a.Doc_Kind, a.Case_Type  ")
            strSQL.AppendLine(" From File_Setting a, Doc_type b ")
            strSQL.AppendLine(" Where a.Doc_Type = b.Doc_Type And a.Doc_Kind = b.Doc_Kind  ")
            strSQL.AppendLine(vbTab & "and Case_Type = @CaseType ")
            strSQL.AppendLine(vbTab & "and a.Setup_Type = '1' and ( File_Type = '0' or File_Type = '1' ) ")
            strSQL.AppendLine(vbTab & "and a.Setup_Value IN ( " & String.Join(", ", kindNames) & " )")
            strSQL.AppendLine("Order by a.Doc_Type, a.Doc_Kind ")

            Dim dt As New DataTable
            ' With no kinds this returns an empty table without columns and opens no connection.
            If kindValues.Count = 0 Then Return dt

            Using thisOleDbConnection As New System.Data.OleDb.OleDbConnection(My.MySettings.Default.TBFPDBConnectionString),
                thisOleDbCommand As New System.Data.OleDb.OleDbCommand(strSQL.ToString(), thisOleDbConnection)
                Try
                    Dim paramCaseType As New System.Data.OleDb.OleDbParameter("@CaseType", System.Data.OleDb.OleDbType.VarChar)
                    paramCaseType.Value = CaseType
                    thisOleDbCommand.Parameters.Add(paramCaseType)

                    ' Kinds are added after @CaseType and in list order, because the parameters
                    ' are bound by position.
                    For i As Integer = 0 To kindValues.Count - 1
                        Dim paramKind As New System.Data.OleDb.OleDbParameter(kindNames(i), System.Data.OleDb.OleDbType.VarChar)
                        paramKind.Value = kindValues(i)
                        thisOleDbCommand.Parameters.Add(paramKind)
                    Next

                    Dim thisOleDbDataAdapter As New System.Data.OleDb.OleDbDataAdapter(thisOleDbCommand)

                    If thisOleDbConnection.State <> ConnectionState.Open Then thisOleDbConnection.Open()
                    thisOleDbDataAdapter.Fill(dt)
                Catch ex As Exception
                    Throw
                End Try
            End Using

            Return dt
        End Function

        '種類=0
        Public Shared Function GetDataBySetup_Type3(ByVal CaseType As String) As DataTable
            ' No Setup_Value filter is used, so every row of Setup_Type '0' for the case type is
            ' returned, and the database is always queried, even for an empty CaseType.
            Dim strSQL As New StringBuilder
            strSQL.AppendLine(" Select  b.Doc_Type_Name, b.Doc_Kind_Name  ,a.Doc_Type, a.Doc_Kind, a.Case_Type  ")
            strSQL.AppendLine(" From File_Setting a, Doc_type b  ")
            strSQL.AppendLine(" Where a.Doc_Type = b.Doc_Type And a.Doc_Kind = b.Doc_Kind  ")
            strSQL.AppendLine(" " & vbTab & "and Case_Type = @CaseType  ")
            strSQL.AppendLine(" " & vbTab & "and a.Setup_Type = '0' and ( File_Type = '0' or File_Type = '1' ) ")
            strSQL.AppendLine(" Order by a.Doc_Type, a.Doc_Kind  ")

            Dim dt As New DataTable

            Using thisOleDbConnection As New System.Data.OleDb.OleDbConnection(My.MySettings.Default.TBFPDBConnectionString),
                thisOleDbCommand As New System.Data.OleDb.OleDbCommand(strSQL.ToString(), thisOleDbConnection)
                ' Errors are passed on as in the other lookups, so an empty table means that no
                ' documents are configured.
                Try
                    Dim paramCaseType As New System.Data.OleDb.OleDbParameter("@CaseType", System.Data.OleDb.OleDbType.VarChar)
                    paramCaseType.Value = CaseType
                    thisOleDbCommand.Parameters.Add(paramCaseType)

                    Dim thisOleDbDataAdapter As New System.Data.OleDb.OleDbDataAdapter(thisOleDbCommand)

                    If thisOleDbConnection.State <> ConnectionState.Open Then thisOleDbConnection.Open()
                    thisOleDbDataAdapter.Fill(dt)
                Catch ex As Exception
                    Throw
                End Try
            End Using

            Return dt
        End Function

    End Class

#End Region

End Namespace
''' <summary>
''' Declared outside the ModuleDATA namespace and has no members.
''' </summary>
Public Class PDFHelper

End Class
