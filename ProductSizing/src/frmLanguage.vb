' Language picker that shows up to five language names as clickable labels centred in the form,
' with a scrollbar when more exist. On load, a worker thread fetches the data store and version
' text, then marshals the version label onto the UI thread. A click turns the label position plus
' scroll offset into a list index. It then sets the locale on three sizers and shows the product
' form, on a background thread if the store is still loading. Closing the form ends the
' application.
Option Strict Off
Option Explicit On
Friend Class frmLanguage
	Inherits System.Windows.Forms.Form
	Private Langs() As String
	Private loader As System.Threading.Thread
	
	Private store As com.siemens.sui.pi.sc.flow.data.DataStore
	Private version As String
	
	Private currentCultureIndex As Integer
	Private fontBold As New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	Private fontBoldUnderline As New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	Private langIndex As Short
	
	Private Sub ShowLangs(Optional ByVal OffSet As Short = 0)
		Dim LangPositioIdx, LastLangToShow As Integer
		
		For LangPositioIdx = 0 To Langs.Length - 1
			lblLanguage(LangPositioIdx).Font = fontBold
			' With an offset the labels show a window of the list, so label 0 holds language
			' OffSet.
			lblLanguage(LangPositioIdx).Text = Langs(LangPositioIdx + OffSet)
			lblLanguage(LangPositioIdx).Visible = True
			If LangPositioIdx >= 4 Then Exit For
		Next LangPositioIdx
		
		' Fewer than five languages end the loop one past the last shown index.
		LastLangToShow = System.Math.Min(LangPositioIdx, Langs.Length - 1)
		For LangPositioIdx = 0 To LastLangToShow
			' Top edges are spaced evenly around the vertical midpoint: with five labels the
			' offsets are -2 to +2 steps of label height plus 20, and with three they are -1, 0
			' and +1.
			lblLanguage(LangPositioIdx).Top = ((Me.ClientRectangle.Height) / 2 + (LangPositioIdx - LastLangToShow / 2) * (lblLanguage(LangPositioIdx).Height + 20))
		Next LangPositioIdx
	End Sub
	
	Private Sub frmLanguage_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		If UBound(Langs) > 4 Then
			VScroll1.Minimum = LBound(Langs)
			' A user can scroll no higher than Maximum minus LargeChange plus 1, which is UBound
			' minus 4. With 8 languages that is 3, so the last view shows languages 3 to 7.
			VScroll1.Maximum = UBound(Langs) - 4 + VScroll1.LargeChange - 1
			VScroll1.Value = 0
			VScroll1.Visible = True
		End If
		
		If VScroll1.Visible Then
			ShowLangs(CShort(VScroll1.Value))
		Else
			ShowLangs()
		End If
	End Sub
	
	Private Sub frmLanguage_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		End
	End Sub
	
    Private Sub frmLanguage_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        lblLastUpdate.Visible = False
        SetupBranding(Me, imgLogo, imgMAG, imgMASS)
        Langs = com.siemens.sui.pi.sc.flow.data.LanguageNameList.names

        ' Stays -1 when the application culture's two-letter code is not in the code list.
        currentCultureIndex = -1
        Dim i As Integer
        For i = 0 To com.siemens.sui.pi.sc.flow.data.LanguageNameList.codes.Length - 1
            If My.Application.Culture.TwoLetterISOLanguageName.Equals(com.siemens.sui.pi.sc.flow.data.LanguageNameList.codes(i)) Then
                currentCultureIndex = i
                Exit For
            End If
        Next i


        ' Runs DataStore.getInstance off the UI thread so the form can show while data loads.
        loader = New System.Threading.Thread(AddressOf LoadData)
        loader.Start()

    End Sub
	
	Sub LoadData()
        store = com.siemens.sui.pi.sc.flow.data.DataStore.getInstance()
        version = getVersion()


        UpdateVersion()


    End Sub
	
	Private Sub UpdateVersion()
		' Called from the loader thread, so it re-invokes itself on the UI thread, and the worker
		' blocks until the label is set.
		If Me.InvokeRequired Then
			Dim d As New MethodInvoker(AddressOf UpdateVersion)
			Me.Invoke(d)
		Else
			lblLastUpdate.Text = version
			lblLastUpdate.Visible = True
		End If
	End Sub
	
	Private Sub imgIconClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgIconClose.Click
		End
	End Sub
	
	Private Sub lblLanguage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblLanguage.Click
		Dim Index As Short = lblLanguage.GetIndex(eventSender)
		' Converts the label slot into a position in the full list, so label 2 with scroll value 3
		' gives 5.
		langIndex = Index + VScroll1.Value
		
		' The field is still Nothing until LoadData finishes. The controls are disabled so no
		' second click starts another thread while this one sets the language.
		If store Is Nothing Then
            Me.lblLoading.Visible = True
			Dim i As Integer
			For i = 0 To lblLanguage.Count - 1
				lblLanguage(i).Enabled = False
			Next i
			lblTitle.Enabled = False
			VScroll1.Enabled = False
			imgMASS.Enabled = False
			imgMAG.Enabled = False
			imgLogo.Enabled = False
			
            Dim loader As New System.Threading.Thread(AddressOf setLanguage)
            loader.Start()
		Else
			setLanguage()
		End If
		
	End Sub
	
	Private Sub setLanguage()
        ' Fetches the instance itself, so it works even before LoadData has assigned the field.
        Dim store As com.siemens.sui.pi.sc.flow.data.DataStore = com.siemens.sui.pi.sc.flow.data.DataStore.getInstance()
        Dim selectedlanguage As String = store.getLanguagePacks().getLanguageCodeList()(langIndex)
        language = store.getLanguagePacks().getLanguageByCode(selectedlanguage)
		Dim locale As java.util.Locale = New java.util.Locale(language.getCode())
		magSizer.setLocale(locale, locale, False)
		massLiquidSizer.setLocale(locale, locale, False)
		massGasSizer.setLocale(locale, locale, False)

		ShowSelectProduct()
		
	End Sub
	
	Private Sub ShowSelectProduct()
		' Needed because setLanguage may run on a worker thread, and forms must be shown on the UI
		' thread.
		If Me.InvokeRequired Then
			Dim d As New MethodInvoker(AddressOf ShowSelectProduct)
			Me.Invoke(d)
		Else
            frmSelectProduct.Show()
			Me.Hide()
		End If
		
	End Sub
	
	Private Sub VScroll1_Change(ByVal newScrollValue As Integer)
		ShowLangs(CShort(newScrollValue))
	End Sub
	
	''' <summary>
	''' The list is redrawn only once dragging ends, not on every intermediate scroll step.
	''' </summary>
	Private Sub VScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
		Select Case eventArgs.Type
			
			Case System.Windows.Forms.ScrollEventType.EndScroll
				VScroll1_Change(eventArgs.NewValue)
				
		End Select
	End Sub
End Class
