' Stand-in for DevExpress.XtraReports.Parameters (see README.md): the report parameters that
' filters and expressions read as ?name; the parameter panel's layout and look-up lists are kept
' as given, since the program fills the parameters itself and hides them.
Namespace DevExpress.XtraReports.Parameters

    Public Enum Orientation
        Horizontal
        Vertical
    End Enum

    Public Class Parameter
        Public Property Description As String
        Public Property Name As String
        Public Property Type As Type = GetType(String)
        Public Property Value As Object
        Public Property Visible As Boolean = True
        Public Property ValueSourceSettings As DynamicListLookUpSettings

        ''' <summary>The designer's starting value as text, converted to the parameter's Type.</summary>
        Public WriteOnly Property ValueInfo As String
            Set(value As String)
                Me.Value = Convert.ChangeType(value, Type, Globalization.CultureInfo.InvariantCulture)
            End Set
        End Property
    End Class

    Public Class DynamicListLookUpSettings
        Public Property DataMember As String
        Public Property DataSource As Object
        Public Property DisplayMember As String
        Public Property FilterString As String
        Public Property ValueMember As String
    End Class

    Public Class ParameterPanelLayoutItem
    End Class

    Public Class ParameterLayoutItem
        Inherits ParameterPanelLayoutItem

        Public Sub New(parameter As Parameter, orientation As Orientation)
        End Sub
    End Class

End Namespace
