Imports Microsoft.Win32

' CodeGen21's key and the password levels of C_Dictionary that rest on it
<Collection("Bus")>
Public Class KeyTests

    ''' <summary>
    ''' CreateSubKey opens the key, or makes it when absent, so the value reads never meet a missing
    ''' key.
    ''' </summary>
    Private Shared Function Key() As RegistryKey
        Return Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
    End Function

    ' answers the password dialog with sPswd and closes the message that follows
    Private Shared Function EnterPassword(ByVal dic As C_Dictionary, ByVal sPswd As String) As Boolean
        ' Set by the job, which Answering runs on this thread while its timer answers the modal
        ' forms.
        Dim bResult As Boolean
        Bus.Answering(Sub(f)
                          ' The password dialog gets the text and OK; any other modal form, such
                          ' as the message that follows, is simply closed.
                          If TypeOf f Is DialogPassword Then
                              CType(f, DialogPassword).TB_Pswd.Text = sPswd
                              CType(f, DialogPassword).BN_OK.PerformClick()
                          Else
                              f.Close()
                          End If
                      End Sub, Sub() bResult = dic.ChangeCurrentPassWord(True))
        Return bResult
    End Function

    <Fact>
    Public Sub CodeGen21_StoresAKeyThePasswordLevelsAccept()
        ' Each test writes the key itself, so the result does not depend on the order of the
        ' tests.
        Bus.RunCodeGen21()
        Dim sKey As String = CStr(Key().GetValue("a"))
        Assert.Equal(36, sKey.Length)
        Dim dic As New C_Dictionary
        Assert.True(dic.ChangeCurrentPassWord(False))
        ' With the key stored, the current password level is STANDARD.
        Assert.Equal("STANDARD", dic.GetCurrentPassWord())
    End Sub

    <Fact>
    Public Sub PasswordDialog_SetsTheUserLevel()
        Bus.RunCodeGen21()
        Dim dic As New C_Dictionary
        ' Each entry replaces the level: 1 after nd21expert, 2 after SUPERNOVO, and 0 again after
        ' an unknown word.
        Assert.True(EnterPassword(dic, "nd21expert"))
        Assert.Equal(1, dic.GetCurrentUserLevel())
        Assert.True(EnterPassword(dic, "SUPERNOVO"))
        Assert.Equal(2, dic.GetCurrentUserLevel())
        Assert.True(EnterPassword(dic, "guess"))
        Assert.Equal(0, dic.GetCurrentUserLevel())
        ' the passwords do not stand in the program as text
        Dim Latin1 As Text.Encoding = Text.Encoding.GetEncoding(28591)
        ' Latin-1 maps each byte to one character, so the whole file becomes a string whose byte
        ' sequences can be searched.
        Dim sExe As String = Latin1.GetString(IO.File.ReadAllBytes(Bus.Bin("ND21Cfg.exe")))
        For Each sPswd As String In {"ND21EXPERT", "SUPERNOVO"}
            ' Each password in UTF-16, the form string literals take in a .NET assembly, mapped
            ' the same way, must not occur.
            Assert.DoesNotContain(Latin1.GetString(Text.Encoding.Unicode.GetBytes(sPswd)), sExe)
        Next
    End Sub

    <Fact>
    Public Sub WithoutAValidKey_NoPasswordIsStored()
        Bus.RunCodeGen21()
        Dim sKey As String = CStr(Key().GetValue("a"))
        ' a key whose checksum does not fit its digits
        Key().SetValue("a", sKey.Substring(0, 32) & If(sKey.Substring(32) = "0000", "0001", "0000"))
        Dim dic As New C_Dictionary
        Assert.False(dic.ChangeCurrentPassWord(False))
        Assert.Equal(0, dic.GetCurrentUserLevel())
        ' A key cut down to its 32 digits is refused too.
        Key().SetValue("a", sKey.Substring(0, 32))
        Assert.False(dic.ChangeCurrentPassWord(False))
        ' A valid key is written back for the tests that follow.
        Bus.RunCodeGen21()
    End Sub
End Class
