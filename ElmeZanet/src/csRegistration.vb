''' <summary>
''' The company id that the licence service issues (frmCompany.GetNewCompanyID), asked for on
''' every start and kept nowhere. When the service refuses, the id is 0.
''' </summary>
Public Class csRegistration

    Private bNew As Boolean = False

    Public ReadOnly Property GetCompanyID() As Long
        Get
            Dim sCompanyID As String = "0"
            Try
                sCompanyID = frmCompany.GetNewCompanyID()
                bNew = True
            Catch
                sCompanyID = "0"
            End Try
            Return CLng(Val(sCompanyID))
        End Get
    End Property

    ''' <summary>
    ''' True when GetCompanyID has just been issued by the service.
    ''' </summary>
    Public ReadOnly Property IsNew() As Boolean
        Get
            Return bNew
        End Get
    End Property

End Class
