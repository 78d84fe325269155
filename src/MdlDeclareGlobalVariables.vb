Module MdlDeclareGlobalVariables
    Public g_price As String
    Public g_specimen As String
    Public g_vernum As String
    ''' <summary>
    ''' MdlRegProg1 asks for a product key only when this is 2 or more.
    ''' </summary>
    Public g_reprog As Integer
    Public g_security1 As String
    Public g_picture As String
End Module
