Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Globalization

Namespace Properties

    <DebuggerNonUserCode()>
    <HideModuleName()>
    <GeneratedCode("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0")>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As CultureInfo

        <EditorBrowsable(EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As New Global.System.Resources.ResourceManager(TextCodec.DecodeBase64Unicode("QQBzAHQAcgBhAC4AQwBvAG4AdAByAG8AbABzAC4AUgBlAHMAbwB1AHIAYwBlAHMA"), GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <EditorBrowsable(EditorBrowsableState.Advanced)>
        Friend Property Culture() As CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As CultureInfo)
                resourceCulture = value
            End Set
        End Property

    End Module

End Namespace
