'Link of the program to the DRAVADEX web service
Public Class Cls_UP

    Private Shared WS As WebReference.WS_DRAVADEX_QUANETIA

    Public Shared Function Connect() As Boolean
        Try
            WS = New WebReference.WS_DRAVADEX_QUANETIA
            WS.LoginTest()
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' pShowError goes to the service as the text True or False and also decides whether a failure
    ''' shows a message box; any failure gives an empty DataTable with no columns.
    ''' </summary>
    Public Shared Function Get_DataTable(ByVal pSQL As String, ByVal pShowError As Boolean, ByVal pParameter3 As Object, ByVal pParameter4 As Boolean) As DataTable
        Try
            Return WS.Get_DataTable(pSQL, pShowError.ToString)
        Catch ex As Exception
            If pShowError Then
                MessageBox.Show(ex.Message)
            End If
            Return New DataTable
        End Try
    End Function

End Class
