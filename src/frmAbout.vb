Public Class frmAbout

  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call

  End Sub

  ''' <summary>
  ''' Mirrors the structure GetVersionEx fills. szCSDVersion is marshalled as an inline string of
  ''' 128 characters so the layout has the size the API expects.
  ''' </summary>
  Private Structure OSVERSIONINFO
    Dim dwOSVersionInfoSize As Integer
    Dim dwMajorVersion As Integer
    Dim dwMinorVersion As Integer
    Dim dwBuildNumber As Integer
    Dim dwPlatformId As Integer
    <VBFixedString(128), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=128)> Dim szCSDVersion As String
  End Structure

  Private Declare Function GetVersionEx Lib "kernel32" Alias "GetVersionExA" _
     (ByRef lpVersionInformation As OSVERSIONINFO) As Integer


  Public myOSVersion As String
  Public myOSVersionLabel As String

  Sub myGetOS()
    Dim OSinfo As OSVERSIONINFO
    Dim MajorVersion, PlatformId, MinorVersion As Long

    ' GetVersionEx reads this size field to know which structure it was given, so it must be set
    ' before the call.
    OSinfo.dwOSVersionInfoSize = Len(OSinfo)
    GetVersionEx(OSinfo)
    MajorVersion = OSinfo.dwMajorVersion
    PlatformId = OSinfo.dwPlatformId
    MinorVersion = OSinfo.dwMinorVersion
    ' On the NT platform (2) only versions 5.0, 5.1 and 6.0 set myOSVersionLabel. Any other NT version
    ' leaves it unchanged, which is Nothing on first load, so lblOSver shows blank.
    If PlatformId = 2 Then
      ' For example, major 5 and minor 1 give the text "5.1". The tests below compare text, so 6.1
      ' matches no branch.
      myOSVersion = MajorVersion & "." & MinorVersion
      If myOSVersion = "5.0" Then
        myOSVersionLabel = "Windows version: Win2K (" & MajorVersion & "." & MinorVersion & ")"
      ElseIf myOSVersion = "5.1" Then
        myOSVersionLabel = "Windows version: WinXP (" & MajorVersion & "." & MinorVersion & ")"
      ElseIf myOSVersion = "6.0" Then
        myOSVersionLabel = "Windows version: Vista (" & MajorVersion & "." & MinorVersion & ")"
      End If
    ElseIf PlatformId = 1 Then
      myOSVersionLabel = "Windows version: (" & MajorVersion & "." & MinorVersion & ")"
    ElseIf MinorVersion = 10 Then
      myOSVersionLabel = "Windows version: (" & MajorVersion & "." & MinorVersion & ")"
    ElseIf MinorVersion = 0 Then
      myOSVersionLabel = "Windows version: (" & MajorVersion & "." & MinorVersion & ")"
    ElseIf MinorVersion = 90 Then
      myOSVersionLabel = "Windows version: (" & MajorVersion & "." & MinorVersion & ")"
    End If
  End Sub

  Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Dim ci As System.Reflection.AssemblyCopyrightAttribute
    ci = CType(Attribute.GetCustomAttribute(System.Reflection.Assembly.GetExecutingAssembly, GetType(System.Reflection.AssemblyCopyrightAttribute)), System.Reflection.AssemblyCopyrightAttribute)

    Me.lblName.Text = System.Windows.Forms.Application.ProductName
    Me.lblVersion.Text = "Version: " & System.Windows.Forms.Application.ProductVersion
    Me.lblCopyright.Text = ci.Copyright
    ' myGetOS must run first, because the label is read from the field it sets.
    myGetOS() : Me.lblOSver.Text = myOSVersionLabel
    Label1.Text = "DKPrint Screen will take a screen shot of your desktop when you press the ""Print Screen"" button on your keyboard and then sends it to the printer." & vbCrLf & vbCrLf & "- You can save the screen shot to a file." & vbCrLf & "- DKPrint Screen can be set to load everytime Windows Starts."

  End Sub

  Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
    Me.Close()
  End Sub

  Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
    ' Any error from starting the process is skipped without notice.
    On Error Resume Next
    System.Diagnostics.Process.Start(Me.LinkLabel1.Text)

  End Sub
End Class
