Imports Microsoft.Win32

''' <summary>
''' The company id that the licence service issued, kept in the user's registry. When none is
''' kept yet, the service is asked for one (frmCompany.GetNewCompanyID); when it refuses, the id
''' is 0, nothing is kept and the next start asks again.
''' </summary>
Public Class csRegistration

    Private Const sRegistryKey As String = "Software\EvraTix"
    Private bNew As Boolean = False

    Public ReadOnly Property GetCompanyID() As Long
        Get
            Dim oKey As RegistryKey = Registry.CurrentUser.CreateSubKey(sRegistryKey)
            Dim sCompanyID As String = CStr(oKey.GetValue("CompanyID", ""))
            If sCompanyID = "" Then
                Try
                    sCompanyID = frmCompany.GetNewCompanyID()
                    oKey.SetValue("CompanyID", sCompanyID)
                    bNew = True
                Catch
                    sCompanyID = "0"
                End Try
            End If
            oKey.Close()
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
