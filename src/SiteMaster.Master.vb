''' <summary>
''' Master page that provides the MainContent placeholder into which content pages put their markup.
''' </summary>
Public Class SiteMaster
    Inherits System.Web.UI.MasterPage

    '''<summary>
    '''MainContent control.
    '''</summary>
    Protected WithEvents MainContent As Global.System.Web.UI.WebControls.ContentPlaceHolder

    ''' <summary>
    ''' Bound to the page's Load event, but its empty body adds no work.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
