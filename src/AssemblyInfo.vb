Imports System.Reflection
Imports System.Runtime.InteropServices

' As informações gerais sobre um assembly são controladas por meio do seguinte 
' conjunto de atributos. Altere os valores destes atributos para modificar as informações
' associadas a um assembly.

' Verifique os valores do atributo do assembly
<Assembly: AssemblyTitle("ConsultaSPC")> 
<Assembly: AssemblyDescription("")> 
<Assembly: AssemblyCompany("")> 
<Assembly: AssemblyProduct("ConsultaSPC")> 
<Assembly: AssemblyCopyright("Copyright ©  2021")> 
<Assembly: AssemblyTrademark("")> 

<Assembly: ComVisible(False)>

'O GUID a seguir é para a ID do typelib se este projeto for exposto para COM
<Assembly: Guid("b63175d7-c85d-4f9d-946b-9570ab04cc85")> 

' As informações de versão de um assembly consistem nos quatro valores a seguir:
'
'      Versão Principal
'      Versão Secundária 
'      Número da Versão da Criação
'      Revisão
'

<Assembly: AssemblyVersion("1.0.0.0")> 
<Assembly: AssemblyFileVersion("1.0.0.0")> 
