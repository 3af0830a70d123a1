' On a single timer tick, the form checks a stored code against a keyed MAC of the Windows product
' ID to choose demo or full mode. It then starts the background worker that listens for syslog
' messages. CheckValidity derives the expected code, and ListenForSyslogs runs on the worker
' thread.
Option Strict Off

Imports System.Security.Cryptography

Public Class formMain

    Private Sub tmrSplash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSplash.Tick

        Dim ProductID As String, ProductIDDecoded As String

        Me.WindowState = FormWindowState.Minimized
        ' Disabling the timer makes this start-up work run only once.
        tmrSplash.Enabled = False
        ProductID = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Ellevex Software\Syslog Teldavan Server", "ProductID", Nothing)

        If Not ProductID Is Nothing Then
            ProductIDDecoded = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE").OpenSubKey("MICROSOFT").OpenSubKey("WINDOWS").OpenSubKey("CurrentVersion").GetValue("ProductID")
            If CheckValidity(ProductIDDecoded, ProductID) = True Then
                IsDemo = False
            End If
        Else
            ' Without a stored code, the registration dialog opens modally, and the check is not
            ' retried afterwards.
            My.Forms.formRegistrazione.ShowDialog()
        End If

        If IsDemo = True Then
            lblVersione.Text = "Versione Demo"
        End If

        UdpListening.RunWorkerAsync()

    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        Me.WindowState = FormWindowState.Minimized

    End Sub

    Private Sub formMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        lblVersione.Text = "Versione " & My.Application.Info.Version.ToString

    End Sub

    Private Function CheckValidity(ByVal WinCode As String, ByVal AppCode As String) As Boolean

        Dim b(25) As Byte, c(23) As Byte, i As Integer, r As MACTripleDES, a As String, ariv() As Byte

        For i = 0 To 23
            c(i) = i
        Next
        r = New MACTripleDES(c)
        a = Strings.Left(WinCode, 25)
        ' The input is cut or padded to 25 ASCII bytes; for example, "ABC" gains 22 "0"
        ' characters.
        b = System.Text.Encoding.ASCII.GetBytes(a & StrDup((25 - Len(a)), "0"))
        a = ""
        ariv = r.ComputeHash(b)
        For i = ariv.GetLowerBound(0) To ariv.GetUpperBound(0)
            ' Each MAC byte adds the hex of its first decimal digit's character code: byte 200
            ' gives "2", which is code 50, so "32" is added.
            a = a & Trim(Hex(Asc(CStr(ariv(i)))))
        Next i
        ' The stored code must equal this string, with the leading "A" included.
        a = "A" & a
        If a = AppCode Then
            Return True
        Else
            Return False
        End If

    End Function

    Private Sub UdpListening_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles UdpListening.DoWork

        Call ListenForSyslogs()

    End Sub

End Class
