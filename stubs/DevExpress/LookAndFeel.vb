' Stand-in for the DevExpress WinForms suite, which can't be had here: DevExpress.LookAndFeel,
' DevExpress.Skins (skin registry) and DevExpress.UserSkins.BonusSkins.

Imports System.ComponentModel
Imports System.Reflection

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
    End Enum

    ' Look-and-feel settings of a control, or the global one (UserLookAndFeel.Default).
    Public Class UserLookAndFeel
        Private Shared ReadOnly defaultLookAndFeel As New UserLookAndFeel

        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return defaultLookAndFeel
            End Get
        End Property

        Public Property SkinName As String = ""
        Public Property Style As LookAndFeelStyle
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean

        ' Back to the default paint style, no skin.
        Public Sub SetDefaultStyle()
            SkinName = ""
            Style = LookAndFeelStyle.Flat
            UseWindowsXPTheme = False
        End Sub

        ' Makes a registered skin the current one; unregistered names are ignored.
        Public Sub SetSkinStyle(ByVal skinName As String)
            If DevExpress.Skins.SkinManager.Default.IsRegistered(skinName) Then
                Me.SkinName = skinName
                UseWindowsXPTheme = False
            End If
        End Sub
    End Class

    ' The application-wide look and feel component: its LookAndFeel is UserLookAndFeel.Default.
    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.Skins

    ' Registry of the skin names that can be made current.
    Public Class SkinManager
        Private Shared ReadOnly instance As New SkinManager
        Private ReadOnly names As New List(Of String)

        Public Shared ReadOnly Property [Default] As SkinManager
            Get
                Return instance
            End Get
        End Property

        ' Registers the skins declared by the assembly's classes: every public instance
        ' String() property whose name starts with "SkinInfo" gives the skin name as its first element.
        Public Sub RegisterAssembly(ByVal asm As Assembly)
            Dim types As Type()
            Try
                types = asm.GetTypes()
            Catch ex As ReflectionTypeLoadException
                types = ex.Types
            End Try
            For Each t As Type In types
                If t Is Nothing OrElse Not t.IsClass OrElse t.IsAbstract Then Continue For
                For Each p As PropertyInfo In t.GetProperties(BindingFlags.Public Or BindingFlags.Instance)
                    If Not p.Name.StartsWith("SkinInfo", StringComparison.Ordinal) Then Continue For
                    If p.PropertyType IsNot GetType(String()) OrElse p.GetIndexParameters().Length > 0 Then Continue For
                    If t.GetConstructor(Type.EmptyTypes) Is Nothing Then Continue For
                    Dim info As String() = CType(p.GetValue(Activator.CreateInstance(t), Nothing), String())
                    If info IsNot Nothing AndAlso info.Length > 0 Then Register(info(0))
                Next
            Next
        End Sub

        Friend Sub Register(ByVal skinName As String)
            If Not String.IsNullOrEmpty(skinName) AndAlso Not IsRegistered(skinName) Then names.Add(skinName)
        End Sub

        Friend Function IsRegistered(ByVal skinName As String) As Boolean
            Return skinName IsNot Nothing AndAlso names.Contains(skinName)
        End Function
    End Class

End Namespace

Namespace DevExpress.UserSkins

    Public NotInheritable Class BonusSkins
        Private Sub New()
        End Sub

        ' Registers the bonus skin names.
        Public Shared Sub Register()
            For Each n As String In New String() {"Caramel", "Coffee", "Glass Oceans", "Liquid Sky",
                                                  "London Liquid Sky", "Money Twins", "Stardust", "The Asphalt World"}
                DevExpress.Skins.SkinManager.Default.Register(n)
            Next
        End Sub
    End Class

End Namespace
