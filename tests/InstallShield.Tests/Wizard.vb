<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Reaches the program's default form instances (My.Forms) and gives each test fresh ones.
''' </summary>
Public MustInherit Class WizardTest
    Implements IDisposable

    Protected Sub New()
        Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Reset()
    End Sub

    Friend Shared ReadOnly Property Forms As InstallShield.My.MyProject.MyForms
        Get
            Return InstallShield.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Assigning Nothing disposes a default instance, so its next use creates a new one.
    ''' </summary>
    Private Shared Sub Reset()
        With Forms
            .Form1 = Nothing
            .Form2 = Nothing
            .Form3 = Nothing
            .Form4 = Nothing
            .Form5 = Nothing
            .Form6 = Nothing
            .Form7 = Nothing
            .Form8 = Nothing
            .Form9 = Nothing
            .Install_DE = Nothing
            .Install_IT = Nothing
            .Install_DK = Nothing
            .Install_PL = Nothing
            .Install_SP = Nothing
            .Install_FR = Nothing
            .Install_NO = Nothing
            .Install_SW = Nothing
            .SETTINGS = Nothing
        End With
    End Sub

    ''' <summary>
    ''' Raises a control's event as the user's action would, through its protected On… method.
    ''' </summary>
    Protected Shared Sub Fire(control As Control, eventName As String)
        GetType(Control).GetMethod("On" & eventName, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Each placeholder image is one plain colour of its own, so its colour tells which it is.
    ''' </summary>
    Protected Shared Function Colour(image As Image) As Color
        Return CType(image, Bitmap).GetPixel(0, 0)
    End Function

    Protected Shared Function ShownInstallPages() As IEnumerable(Of InstallShield.Form6)
        Return Application.OpenForms.OfType(Of InstallShield.Form6)().Where(Function(page) page.Visible).ToList()
    End Function
End Class
