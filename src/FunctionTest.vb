''' <summary>
''' Form whose button click passes the fixed values 1 and 2 to Function1 in DLLTEST.dll and shows
''' the returned integer in a message box.
''' </summary>
Public Class FunctionTest
    'function prototype
    Private Declare Function Function1 Lib "DLLTEST.dll" ( _
        ByVal A As Integer, _
        ByVal B As Integer _
        ) As Integer

    'start function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Value As Integer
        ' DLLTEST.dll is loaded on this first call, so a missing library or export fails here at
        ' run time.
        Value = Function1(1, 2)
        MsgBox(CStr(Value))
    End Sub
    'end function

    Private Sub FunctionTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
