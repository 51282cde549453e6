Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Invoke or BeginInvoke can only call a method whose parameters match these signatures.
    ''' </summary>
    Public Delegate Sub NTRIPUpdateUIThreadDelegate(ByVal Item As Integer, ByVal Value As String) 'So we can access those controls from a Thread
    Public Delegate Sub SendSerialLineToUIThreadDelegate(ByVal IncomingData As String) 'So we can access those controls from a Thread

End Class
