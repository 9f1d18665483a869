' Shared state and helpers for the sizing forms. Three sizer objects are created once when the
' module loads and are reused by every caller. getVersion builds an about string from the assembly
' of the magnetic sizer plus the data store's revision date. SetupBranding fills whichever form
' icon and picture boxes it is given from the Branding singleton.
Option Strict Off
Option Explicit On
Imports com.siemens.sui.pi.sc.flow
Imports com.siemens.sui.pi.sc.flow.data
Imports System.io
Imports Microsoft.VisualBasic.ControlChars
Module mdlMain
    Public language As com.siemens.sui.pi.sc.flow.data.LanguagePack

    Public massLiquidSizer As SFIMASSSizingLiquid = New SFIMASSSizingLiquid()
    Public massGasSizer As SFIMASSSizingGas = New SFIMASSSizingGas()
    Public magSizer As SFIMAGSizing = New SFIMAGSizing()
    Public GasID As Short
    Public AppPath As String

    Public ProductFamily, CalcMode As String


        Public Function getVersion() As String
            Dim store As DataStore
            store = com.siemens.sui.pi.sc.flow.data.DataStore.getInstance

            ' The version comes from the assembly that defines the magnetic sizer type, not from
            ' this program's own assembly.
            Dim ass As System.Reflection.Assembly = System.Reflection.Assembly.GetAssembly(magSizer.GetType())
            Dim ver As Version = ass.GetName().Version

            Dim frmt As java.text.DateFormat
            frmt = New java.text.SimpleDateFormat("yyyy-MM-dd")
            ' Version 2.1.40 gives "Version: 2.1.40 (" followed by the revision date as yyyy-MM-dd
            ' and ")".
            Return String.Concat( _
        "Version: ", _
         CStr(ver.Major), ".", _
         CStr(ver.Minor), ".", _
         CStr(ver.Build), _
         " (", frmt.format(store.getRevisionDate()), ")")
        End Function


    Public Sub FormatForm(ByRef minForm As System.Windows.Forms.Form)


    End Sub
    Public Sub GoMainMenu(ByRef minForm As System.Windows.Forms.Form)
        frmSelectProduct.Show()
        minForm.Hide()
    End Sub

    Public Function TruncateString(ByVal str As String, ByVal maxLength As Integer) As String
        If str.Length > maxLength Then
            ' Keeps the result exactly maxLength long: "Flowmeter" with maxLength 6 gives
            ' "Flo...". maxLength must be at least 3.
            Return str.Substring(0, maxLength - 3) & "..."
        End If
        Return str
    End Function

    Public Structure CalcTableRecord
        Dim SensorID As Short
        Dim ConverterID As Short
        Dim Marked As Boolean
    End Structure

    Public Sub SetupBranding(ByVal frm As System.Windows.Forms.Form, ByVal imgLogo As System.Windows.Forms.PictureBox, ByVal imgMAG As System.Windows.Forms.PictureBox, ByVal imgMASS As System.Windows.Forms.PictureBox)
        Dim br As com.siemens.sui.pi.sc.flow.data.Branding = com.siemens.sui.pi.sc.flow.data.Branding.getInstance
        ' A Nothing argument skips that control. Missing icon data leaves the form's current icon
        ' in place.
        If Not frm Is Nothing Then
            Dim data As Byte() = br.getIcon
            If Not data Is Nothing Then
                Dim ico As New System.Drawing.Icon(New MemoryStream(data))
                frm.Icon = ico
            End If
        End If

        If Not imgLogo Is Nothing Then
            Dim data As Byte() = br.getLogo
            ' When no image is branded, the picture box is hidden rather than left empty.
            If data Is Nothing Then
                imgLogo.Visible = False
            Else
                Dim img As New System.Drawing.Bitmap(New MemoryStream(data))
                imgLogo.Image = img
            End If
        End If

        If Not imgMAG Is Nothing Then
            Dim data As Byte() = br.getMagnetic
            If data Is Nothing Then
                imgMAG.Visible = False
            Else
                Dim img As New System.Drawing.Bitmap(New MemoryStream(data))
                imgMAG.Image = img
            End If
        End If

        If Not imgMASS Is Nothing Then
            Dim data As Byte() = br.getCoriolis
            If data Is Nothing Then
                imgMASS.Visible = False
            Else
                Dim img As New System.Drawing.Bitmap(New MemoryStream(data))
                imgMASS.Image = img
            End If
        End If
    End Sub
End Module
