''' <summary>
''' Defines simple data holders: a configuration carrying a list of button entries of four strings
''' each, and a log that collects text lines.
''' </summary>
Module c_objects
    Public Class C_liveconfig
        ''' <summary>
        ''' As New makes the list start empty rather than Nothing, so items can be added right after
        ''' construction.
        ''' </summary>
        Public Property Buttons As New List(Of C_Buttonconfigs)
    End Class
    Public Class C_Buttonconfigs
        Public Property Button_KEY As String
        Public Property Button_DESC As String
        Public Property Button_URI As String
        Public Property Button_ImageLocation As String
    End Class

#Region "Logging"
    Public Class C_Log
        ''' <summary>
        ''' Like Buttons, this list starts empty on construction.
        ''' </summary>
        Public Property Logline As New List(Of String)
    End Class

#End Region

End Module
