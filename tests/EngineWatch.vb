''' <summary>
''' Test helper: under Mono a WebBrowser hands every call to an engine object (the private field
''' webHost of WebBrowserBase). This proxy takes that field's place and records each call as its
''' method name and arguments ("Go http://..."); a call that returns an interface gets another such
''' proxy, and one that returns a string gets Page, so WebBrowser.DocumentText reads Page.
''' </summary>
Public Class EngineWatch
    Inherits System.Runtime.Remoting.Proxies.RealProxy

    Private ReadOnly Calls As List(Of String)
    Private ReadOnly Page As String

    Private Sub New(type As Type, calls As List(Of String), page As String)
        MyBase.New(type)
        Me.Calls = calls
        Me.Page = page
    End Sub

    Public Shared Function Attach(browser As WebBrowser, Optional page As String = "") As List(Of String)
        Dim field = GetType(WebBrowserBase).GetField("webHost", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim calls As New List(Of String)
        field.SetValue(browser, New EngineWatch(field.FieldType, calls, page).GetTransparentProxy())
        Return calls
    End Function

    Public Overrides Function Invoke(msg As IMessage) As IMessage
        Dim c = CType(msg, IMethodCallMessage)
        Calls.Add(String.Join(" ", {c.MethodName}.Concat(c.InArgs.Select(Function(a) CStr(a)))))
        Dim type = CType(c.MethodBase, MethodInfo).ReturnType
        Dim result As Object = Nothing
        If type.IsInterface Then
            result = New EngineWatch(type, Calls, Page).GetTransparentProxy()
        ElseIf type Is GetType(String) Then
            result = Page
        ElseIf type.IsValueType AndAlso type IsNot GetType(Void) Then
            result = Activator.CreateInstance(type)
        End If
        Return New ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
    End Function
End Class
