Imports System.ComponentModel

Namespace My

    ''' <summary>
    ''' The designers bind check boxes' CheckState to Boolean fields and up-downs' Decimal Value to
    ''' Nullable number fields (formatting on). The .NET Framework's binding converts between these
    ''' itself; Mono's asks the types' converters and fails with an invalid cast. These converters
    ''' add those conversions for Mono.
    ''' </summary>
    Friend Module MonoBindings

        Friend Sub Register()
            If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
            TypeDescriptor.AddAttributes(GetType(Boolean), New TypeConverterAttribute(GetType(BooleanToCheckStateConverter)))
            TypeDescriptor.AddAttributes(GetType(CheckState), New TypeConverterAttribute(GetType(CheckStateToBooleanConverter)))
            TypeDescriptor.AddAttributes(GetType(Decimal), New TypeConverterAttribute(GetType(DecimalToNullableConverter)))
        End Sub

        Friend Class BooleanToCheckStateConverter
            Inherits BooleanConverter

            Public Overrides Function CanConvertTo(ByVal context As ITypeDescriptorContext, ByVal destinationType As Type) As Boolean
                Return destinationType Is GetType(CheckState) OrElse MyBase.CanConvertTo(context, destinationType)
            End Function

            Public Overrides Function ConvertTo(ByVal context As ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As Type) As Object
                If destinationType Is GetType(CheckState) Then Return If(CBool(value), CheckState.Checked, CheckState.Unchecked)
                Return MyBase.ConvertTo(context, culture, value, destinationType)
            End Function
        End Class

        Friend Class CheckStateToBooleanConverter
            Inherits EnumConverter

            Public Sub New(ByVal type As Type)
                MyBase.New(type)
            End Sub

            Public Overrides Function CanConvertTo(ByVal context As ITypeDescriptorContext, ByVal destinationType As Type) As Boolean
                Return destinationType Is GetType(Boolean) OrElse destinationType Is GetType(Boolean?) OrElse MyBase.CanConvertTo(context, destinationType)
            End Function

            Public Overrides Function ConvertTo(ByVal context As ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As Type) As Object
                If destinationType Is GetType(Boolean) OrElse destinationType Is GetType(Boolean?) Then Return CType(value, CheckState) <> CheckState.Unchecked
                Return MyBase.ConvertTo(context, culture, value, destinationType)
            End Function
        End Class

        Friend Class DecimalToNullableConverter
            Inherits DecimalConverter

            Public Overrides Function CanConvertTo(ByVal context As ITypeDescriptorContext, ByVal destinationType As Type) As Boolean
                Return Nullable.GetUnderlyingType(destinationType) IsNot Nothing OrElse MyBase.CanConvertTo(context, destinationType)
            End Function

            Public Overrides Function ConvertTo(ByVal context As ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As Type) As Object
                Dim zahl As Type = Nullable.GetUnderlyingType(destinationType)
                If zahl IsNot Nothing Then Return Convert.ChangeType(value, zahl)
                Return MyBase.ConvertTo(context, culture, value, destinationType)
            End Function
        End Class
    End Module
End Namespace
