' Shows a splash form that puts the application title in Label1 on load and closes when the form
' or either label is clicked. Shared members lazily build one ResourceManager for the
' "tarot.screen" resources, and Timer1_TrayLocation reads a Point from it using the culture set
' through Culture.
<System.Diagnostics.DebuggerNonUserCode(), _
 System.CodeDom.Compiler.GeneratedCode("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0")> _
Partial Class screen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by every instance; stays Nothing until ResourceManager is first read.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager

    ''' <summary>
    ''' Left Nothing unless Culture is set, in which case GetObject falls back to the current UI
    ''' culture.
    ''' </summary>
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    Friend Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub screen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Label1.Text = My.Application.Info.Title          'Application title
    End Sub

    Private Sub screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click, Label1.Click, Label2.Click
        Me.Close()            'Skip the splash screen
    End Sub

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' Built only on the first access, so later calls reuse the same instance.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("tarot.screen", GetType(screen).Assembly)
            End If
            Return resourceMan
        End Get
    End Property

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Friend Shared ReadOnly Property Timer1_TrayLocation() As System.Drawing.Point
        Get
            Dim obj As Object = ResourceManager.GetObject("Timer1.TrayLocation", resourceCulture)
            If (obj Is Nothing) Then
                ' Nothing for a Point structure yields Point (0, 0), so a missing resource reads
                ' as the origin.
                Return Nothing
            Else
                Return CType(obj, System.Drawing.Point)
            End If
        End Get
    End Property
End Class
