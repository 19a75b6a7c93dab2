' Stand-in for the maker's library DRADEVIO.bt.psa.v4.Library.H10301Import (HID card import): reads a
' file of users' HID card numbers (CSV: UserName,FacilityCode,CardNumber; the file is asked for with
' a dialog unless FileName is set) and turns each into the card data of the chosen HID format
' (H10301: 26-bit, H10302: 37-bit without facility code, H10304: 37-bit with facility code), hex.
' Only the users the caller lists are returned.
Imports System.IO
Imports System.Windows.Forms

Namespace DRADEVIO.bt.psa.v4.Library.H10301Import.Utility
    Public NotInheritable Class CConst
        Public Enum HIDCardTypes
            H10301
            H10302
            H10304_Unknown
            H10304_FeliCa
            H10304_Mifare
            H10304_HIDIClass
        End Enum
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.Library.H10301Import
    Public Class CWizardControl
        Private ReadOnly m_Users As String(,)
        Private ReadOnly m_CardType As Object
        Private m_Result As String(,)
        Public Property FileName As String = ""

        Public Sub New(ByVal users As String(,), ByVal cardType As Object)
            m_Users = users
            m_CardType = cardType
        End Sub

        ''' <summary>(0, n) user name, (1, n) card data; Nothing when no file was read.</summary>
        Public Function GetResultArray() As String(,)
            Return m_Result
        End Function

        Public Sub Execute(ByVal format As Utility.CConst.HIDCardTypes)
            m_Result = Nothing
            If String.IsNullOrEmpty(FileName) Then
                Using dlg As New OpenFileDialog With {.Filter = "HID card file (*.csv)|*.csv|All files (*.*)|*.*"}
                    If dlg.ShowDialog() <> DialogResult.OK Then Return
                    FileName = dlg.FileName
                End Using
            End If
            Dim known As New HashSet(Of String)
            If m_Users IsNot Nothing Then
                For r As Integer = 0 To m_Users.GetUpperBound(0)
                    known.Add(m_Users(r, 0))
                Next
            End If
            Dim rows As New List(Of String())
            For Each line As String In File.ReadAllLines(FileName)
                Dim f As String() = line.Split(","c)
                If f.Length < 3 Then Continue For
                Dim fc As Long, cn As Long
                If Not Long.TryParse(f(1).Trim(), fc) OrElse Not Long.TryParse(f(2).Trim(), cn) Then Continue For ' header or bad line
                If Not known.Contains(f(0).Trim()) Then Continue For
                rows.Add(New String() {f(0).Trim(), CardData(format, fc, cn)})
            Next
            Dim ret(1, rows.Count - 1) As String
            For n As Integer = 0 To rows.Count - 1
                ret(0, n) = rows(n)(0) : ret(1, n) = rows(n)(1)
            Next
            m_Result = ret
        End Sub

        ''' <summary>The Wiegand bits of the format (with leading even and trailing odd parity) as hex.</summary>
        Public Shared Function CardData(ByVal format As Utility.CConst.HIDCardTypes, ByVal facility As Long, ByVal number As Long) As String
            Dim payload As Long, bits As Integer
            Select Case format
                Case Utility.CConst.HIDCardTypes.H10301
                    payload = ((facility And &HFFL) << 16) Or (number And &HFFFFL) : bits = 24
                Case Utility.CConst.HIDCardTypes.H10302
                    payload = number And &H7FFFFFFFFL : bits = 35
                Case Else
                    payload = ((facility And &HFFFFL) << 19) Or (number And &H7FFFFL) : bits = 35
            End Select
            Dim half As Integer = bits \ 2
            Dim hi As Long = payload >> (bits - half), lo As Long = payload And ((1L << (bits - half)) - 1)
            Dim even As Long = If(PopCount(hi) Mod 2 = 1, 1, 0)
            Dim odd As Long = If(PopCount(lo) Mod 2 = 0, 1, 0)
            Dim value As Long = (even << (bits + 1)) Or (payload << 1) Or odd
            Return value.ToString("X" & ((bits + 2 + 3) \ 4).ToString())
        End Function

        Private Shared Function PopCount(ByVal v As Long) As Integer
            Dim n As Integer = 0
            While v <> 0
                n += CInt(v And 1L) : v >>= 1
            End While
            Return n
        End Function
    End Class
End Namespace
