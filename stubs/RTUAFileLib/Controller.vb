' Stand-in for the maker's library DRADEVIO.bt.psa.v4.Library.RTUAFileLib (remote user assist files):
' WriteFileController writes user records to a CSV file (a header of the record keys, one line a
' user); ReadFileController reads such a file back and returns, for the users the caller lists,
' their card ID and card type. The file is asked for with a file dialog unless FileName is set.
Imports System.IO
Imports System.Text
Imports System.Windows.Forms

Namespace DRADEVIO.bt.psa.v4.Library.RTUAFileLib.Controller

    Friend Module CCsv
        Function Quote(ByVal s As String) As String
            s = If(s, "")
            If s.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then Return """" & s.Replace("""", """""") & """"
            Return s
        End Function

        Function Split(ByVal line As String) As List(Of String)
            Dim ret As New List(Of String)
            Dim sb As New StringBuilder
            Dim inQ As Boolean = False
            Dim i As Integer = 0
            While i < line.Length
                Dim c As Char = line(i)
                If inQ Then
                    If c = """"c AndAlso i + 1 < line.Length AndAlso line(i + 1) = """"c Then
                        sb.Append(""""c) : i += 1
                    ElseIf c = """"c Then
                        inQ = False
                    Else
                        sb.Append(c)
                    End If
                ElseIf c = """"c Then
                    inQ = True
                ElseIf c = ","c Then
                    ret.Add(sb.ToString()) : sb.Clear()
                Else
                    sb.Append(c)
                End If
                i += 1
            End While
            ret.Add(sb.ToString())
            Return ret
        End Function
    End Module

    Public Class WriteFileController
        Private ReadOnly m_Records As IList
        Public Property FileName As String = ""
        Public ReadOnly Property ExecuteResult As Boolean

        Public Sub New(ByVal records As IList)
            m_Records = records
        End Sub

        ''' <summary>Asks for the file (unless FileName is set) and writes the records.</summary>
        Public Sub Execute2()
            _ExecuteResult = False
            If String.IsNullOrEmpty(FileName) Then
                Using dlg As New SaveFileDialog With {.Filter = "Remote user assist file (*.csv)|*.csv|All files (*.*)|*.*", .DefaultExt = "csv"}
                    If dlg.ShowDialog() <> DialogResult.OK Then Return
                    FileName = dlg.FileName
                End Using
            End If
            Dim keys As New List(Of String)
            For Each r As IDictionary In m_Records
                For Each k As Object In r.Keys
                    If Not keys.Contains(CStr(k)) Then keys.Add(CStr(k))
                Next
            Next
            Dim sb As New StringBuilder
            sb.AppendLine(String.Join(",", keys.Select(Function(k) Quote(k))))
            For Each r As IDictionary In m_Records
                sb.AppendLine(String.Join(",", keys.Select(Function(k) Quote(Convert.ToString(r(k))))))
            Next
            File.WriteAllText(FileName, sb.ToString(), Encoding.UTF8)
            _ExecuteResult = True
        End Sub
    End Class

    Public Class ReadFileController
        Private ReadOnly m_Users As String(,)
        Private ReadOnly m_CardTypeDA As Integer
        Private ReadOnly m_CardType As String
        Private ReadOnly m_CardTypeOpt As String
        Private m_Result As String(,)
        Public Property FileName As String = ""

        ''' <param name="users">(row, 0) user name, (row, 1) the user's current card data</param>
        ''' <param name="cardTypeDA">the card format code of the device's card type</param>
        ''' <param name="cardType">the device's card type; rows of another type are skipped</param>
        ''' <param name="cardTypeOpt">a second card type the device also takes</param>
        Public Sub New(ByVal users As String(,), ByVal cardTypeDA As Integer, ByVal cardType As String, ByVal cardTypeOpt As String)
            m_Users = users
            m_CardTypeDA = cardTypeDA
            m_CardType = If(cardType, "")
            m_CardTypeOpt = If(cardTypeOpt, "")
        End Sub

        ''' <summary>(0, n) user name, (1, n) card ID, (2, n) card type; Nothing when no file was read.</summary>
        Public ReadOnly Property GetResultArray As String(,)
            Get
                Return m_Result
            End Get
        End Property

        Public Sub Execute()
            m_Result = Nothing
            If String.IsNullOrEmpty(FileName) Then
                Using dlg As New OpenFileDialog With {.Filter = "Remote user assist file (*.csv)|*.csv|All files (*.*)|*.*"}
                    If dlg.ShowDialog() <> DialogResult.OK Then Return
                    FileName = dlg.FileName
                End Using
            End If
            Dim lines As String() = File.ReadAllLines(FileName, Encoding.UTF8)
            If lines.Length = 0 Then Return
            Dim header As List(Of String) = CCsv.Split(lines(0))
            Dim iName As Integer = header.IndexOf("UserName"), iCard As Integer = header.IndexOf("CardId"), iType As Integer = header.IndexOf("CardType")
            If iName < 0 OrElse iCard < 0 Then Return
            Dim known As New HashSet(Of String)
            If m_Users IsNot Nothing Then
                For r As Integer = 0 To m_Users.GetUpperBound(0)
                    known.Add(m_Users(r, 0))
                Next
            End If
            Dim rows As New List(Of String())
            For Each line As String In lines.Skip(1)
                If line.Trim() = "" Then Continue For
                Dim f As List(Of String) = CCsv.Split(line)
                Dim name As String = If(iName < f.Count, f(iName), "")
                Dim card As String = If(iCard < f.Count, f(iCard), "")
                Dim type As String = If(iType >= 0 AndAlso iType < f.Count AndAlso f(iType) <> "", f(iType), m_CardType)
                If Not known.Contains(name) OrElse card = "" Then Continue For
                If m_CardType <> "" AndAlso type <> m_CardType AndAlso type <> m_CardTypeOpt Then Continue For
                rows.Add(New String() {name, card, type})
            Next
            Dim ret(2, rows.Count - 1) As String
            For n As Integer = 0 To rows.Count - 1
                ret(0, n) = rows(n)(0) : ret(1, n) = rows(n)(1) : ret(2, n) = rows(n)(2)
            Next
            m_Result = ret
        End Sub
    End Class
End Namespace
