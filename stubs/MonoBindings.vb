' Stand-in for what the .NET Framework's Windows Forms data binding does and Mono's does not: it formats an
' empty column (DBNull) for a picture or a check box, and a Yes/No (Boolean) column for a check box's
' CheckState, as the forms' bindings expect, and an empty picture column in a grid's picture cell. Mono's Binding
' and grid cells convert through TypeDescriptor's converters, so registering these three at the start is enough;
' nothing else changes.
Imports System.ComponentModel
Imports System.Globalization

Friend Module MonoBindings
    Private registered As Boolean

    Public Sub Register()
        If registered Then Return
        registered = True
        TypeDescriptor.AddAttributes(GetType(DBNull), New TypeConverterAttribute(GetType(DBNullConverter)))
        TypeDescriptor.AddAttributes(GetType(CheckState), New TypeConverterAttribute(GetType(CheckStateConverter)))
        TypeDescriptor.AddAttributes(GetType(Image), New TypeConverterAttribute(GetType(ImageConverter)))
    End Sub

    Private Class DBNullConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertTo(ByVal context As ITypeDescriptorContext, ByVal destinationType As Type) As Boolean
            Return destinationType Is GetType(CheckState) OrElse Not destinationType.IsValueType
        End Function

        Public Overrides Function ConvertTo(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object, ByVal destinationType As Type) As Object
            If destinationType Is GetType(CheckState) Then Return CheckState.Indeterminate
            If destinationType Is GetType(String) Then Return ""
            If Not destinationType.IsValueType Then Return Nothing
            Return MyBase.ConvertTo(context, culture, value, destinationType)
        End Function
    End Class

    ''' <summary>A grid's picture cell shows no picture for an empty column.</summary>
    Private Class ImageConverter
        Inherits System.Drawing.ImageConverter

        Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object) As Object
            If value Is DBNull.Value Then Return Nothing
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class

    Private Class CheckStateConverter
        Inherits EnumConverter

        Public Sub New()
            MyBase.New(GetType(CheckState))
        End Sub

        Public Overrides Function CanConvertFrom(ByVal context As ITypeDescriptorContext, ByVal sourceType As Type) As Boolean
            Return sourceType Is GetType(Boolean) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object) As Object
            If TypeOf value Is Boolean Then Return If(CBool(value), CheckState.Checked, CheckState.Unchecked)
            Return MyBase.ConvertFrom(context, culture, value)
        End Function

        Public Overrides Function CanConvertTo(ByVal context As ITypeDescriptorContext, ByVal destinationType As Type) As Boolean
            Return destinationType Is GetType(Boolean) OrElse MyBase.CanConvertTo(context, destinationType)
        End Function

        Public Overrides Function ConvertTo(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object, ByVal destinationType As Type) As Object
            If destinationType Is GetType(Boolean) Then Return CType(value, CheckState) = CheckState.Checked
            Return MyBase.ConvertTo(context, culture, value, destinationType)
        End Function
    End Class
End Module
