''' <summary>
''' Verifies through reflection that each control held by frmPrincipal's non-public instance
''' properties sits on that form and overlaps no sibling.
''' </summary>
Public Class frmPrincipalTests
    <Fact>
    Public Sub CadaControlDeclaradoEstaEnElFormularioSinTaparAOtro()
        Using formulario As New frmPrincipal
            For Each propiedad In GetType(frmPrincipal).GetProperties(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
                If Not GetType(Control).IsAssignableFrom(propiedad.PropertyType) Then Continue For
                Dim control As Control = propiedad.GetValue(formulario)
                Assert.True(control IsNot Nothing AndAlso control.FindForm() Is formulario, propiedad.Name & " no está en el formulario")
                ' Bounds are relative to the parent, so only controls sharing that parent are
                ' compared, and the control itself is skipped.
                For Each otro As Control In control.Parent.Controls
                    Assert.True(otro Is control OrElse Not otro.Bounds.IntersectsWith(control.Bounds), propiedad.Name & " se solapa con otro control")
                Next
            Next
        End Using
    End Sub
End Class
