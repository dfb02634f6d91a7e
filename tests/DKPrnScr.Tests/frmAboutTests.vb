''' <summary>
''' Checks the about window by showing real instances and reading their controls by name. Expected
''' texts come from the assembly's own attributes, from WINVER and WINPLATFORM values set before
''' each form is created, and from simulated button and link clicks.
''' </summary>
Public Class frmAboutTests

  ''' <summary>
  ''' Returns Nothing when the assembly lacks the attribute, so the matching assertion then fails
  ''' with a NullReferenceException.
  ''' </summary>
  Private Shared Function Attr(Of T As Attribute)() As T
    Return CType(Attribute.GetCustomAttribute(GetType(frmAbout).Assembly, GetType(T)), T)
  End Function

  <Fact>
  Public Sub Load_fills_name_version_copyright_and_description()
    Using f As New frmAbout()
      f.Show()
      Assert.Equal(Attr(Of Reflection.AssemblyProductAttribute)().Product, f.Controls("lblName").Text)
      Assert.Equal("Version: " & Attr(Of Reflection.AssemblyInformationalVersionAttribute)().InformationalVersion, f.Controls("lblVersion").Text)
      Assert.Equal(Attr(Of Reflection.AssemblyCopyrightAttribute)().Copyright, f.Controls("lblCopyright").Text)
      Assert.StartsWith("DKPrint Screen will take a screen shot", f.Controls("Label1").Text)
    End Using
  End Sub

  <Fact>
  Public Sub Load_shows_the_OS_version_label_for_Win2K_XP_Vista_and_the_non_NT_platforms()
    ' Each row holds version, platform and expected label. Version 10.0 on platform 2 expects an
    ' empty label, and 4.10 on platform 1 expects the text without a name.
    Dim cases = New String(,) {{"5.0", "2", "Windows version: Win2K (5.0)"}, {"5.1", "2", "Windows version: WinXP (5.1)"}, {"6.0", "2", "Windows version: Vista (6.0)"}, {"10.0", "2", ""}, {"4.10", "1", "Windows version: (4.10)"}}
    Dim saved = Environment.GetEnvironmentVariable("WINVER")
    Try
      For i = 0 To cases.GetUpperBound(0)
        Environment.SetEnvironmentVariable("WINVER", cases(i, 0))
        Environment.SetEnvironmentVariable("WINPLATFORM", cases(i, 1))
        Using f As New frmAbout()
          f.Show()
          Assert.Equal(cases(i, 2), f.Controls("lblOSver").Text)
        End Using
      Next
    Finally
      Environment.SetEnvironmentVariable("WINVER", saved)
      ' Setting the value to Nothing removes the variable, since only WINVER's earlier value was
      ' saved.
      Environment.SetEnvironmentVariable("WINPLATFORM", Nothing)
    End Try
  End Sub

  <Fact>
  Public Sub OK_closes_the_window()
    ' No Using block is needed here because closing a form opened with Show disposes it, which is
    ' what IsDisposed checks.
    Dim f As New frmAbout()
    f.Show()
    CType(f.Controls("butOK"), Button).PerformClick()
    Assert.True(f.IsDisposed)
  End Sub

  <Fact>
  Public Sub Link_click_that_cannot_open_the_address_does_nothing()
    Using f As New frmAbout()
      f.Show()
      Dim link = CType(f.Controls("LinkLabel1"), LinkLabel)
      ' OnLinkClicked is protected, so it is raised through reflection. An exception from the
      ' handler would surface as a TargetInvocationException and fail the test.
      Dim raise = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
      raise.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
      Assert.True(f.Visible)
    End Using
  End Sub
End Class
