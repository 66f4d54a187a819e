' FillData runs a query supplied by the caller through an OLE DB adapter into a new DataTable. It
' puts that table behind the form's BindingSource and navigator, and binds each text box's Text to
' one named column, so every box shows its field from whichever row the navigator currently points
' at. Before binding, ClearBinding removes the boxes' existing bindings and ClearText blanks the
' text boxes that sit directly on the form, which is what lets FillData be called again with
' another query. Adapt, Table, Cmd, BSource and BNav are not declared in these methods, so they
' keep their values between calls, and FillData replaces the adapter, table and command each time.
' Any error during loading or binding is shown in a message box instead of being passed to the
' caller.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Partial Public Class FrmRekapSiswa
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Walks only the form's own Controls collection, so a text box placed inside a panel, group
	''' box or tab page belongs to that container's collection and is not blanked. Many of the boxes
	''' that FillData binds may sit in such containers.
	''' </summary>
	Public Sub ClearText()
		For Each x As Control In Controls
			' This compares exact runtime types, so an instance of a class derived from TextBox
			' fails the test and keeps its text, which a TypeOf ... Is check would not do.
			If x.GetType Is GetType(TextBox) Then
				' The implicit narrowing from Control to TextBox compiles only with Option Strict
				' off, and the type test above guarantees the conversion cannot fail at run time.
				Dim txt As TextBox = x
				txt.Text = ""

			End If

		Next
	End Sub
	''' <summary>
	''' Must run before FillData adds its bindings again. Adding a second binding for the same
	''' property of the same control raises an ArgumentException, so any box that FillData binds but
	''' that is missing from this list would make every call after the first one end in FillData's
	''' Catch. Keep this list in step with the Add calls whenever a box or column is added there.
	''' </summary>
	Public Sub ClearBinding()
		' Clearing a box that has no bindings does nothing, so on the very first FillData call,
		' before any binding exists, each of these lines is harmless.
		TextBox1.DataBindings.Clear()
        TextBox23.DataBindings.Clear()
        TextBox34.DataBindings.Clear()
        TextBox33.DataBindings.Clear()
        TextBox26.DataBindings.Clear()
        TextBox25.DataBindings.Clear()
        TextBox24.DataBindings.Clear()
        TextBox22.DataBindings.Clear()
        TextBox21.DataBindings.Clear()
        TextBox20.DataBindings.Clear()
        TextBox13.DataBindings.Clear()
        TextBox12.DataBindings.Clear()
        TextBox3.DataBindings.Clear()
        TextBox2.DataBindings.Clear()
        TextBox5.DataBindings.Clear()
        TextBox4.DataBindings.Clear()
        TextBox15.DataBindings.Clear()
        TextBox14.DataBindings.Clear()
        TextBox17.DataBindings.Clear()
        TextBox16.DataBindings.Clear()
        TextBox19.DataBindings.Clear()
        TextBox18.DataBindings.Clear()
        TextBox32.DataBindings.Clear()
        TextBox31.DataBindings.Clear()
        TextBox30.DataBindings.Clear()
        TextBox29.DataBindings.Clear()
        TextBox28.DataBindings.Clear()
        TextBox27.DataBindings.Clear()
        TextBox11.DataBindings.Clear()
        TextBox10.DataBindings.Clear()
        TextBox9.DataBindings.Clear()
        TextBox8.DataBindings.Clear()
        TextBox7.DataBindings.Clear()
        TextBox6.DataBindings.Clear()
        TextBox100.DataBindings.Clear()
        TextBox101.DataBindings.Clear()
        TextBox102.DataBindings.Clear()
        TextBox103.DataBindings.Clear()
        TextBox110.DataBindings.Clear()
        TextBox111.DataBindings.Clear()
        TextBox112.DataBindings.Clear()
        TextBox113.DataBindings.Clear()
        TextBox114.DataBindings.Clear()
        TextBox115.DataBindings.Clear()
        TextBox116.DataBindings.Clear()
        TextBox117.DataBindings.Clear()
        TextBox118.DataBindings.Clear()
        TextBox119.DataBindings.Clear()
        TextBox120.DataBindings.Clear()
        TextBox121.DataBindings.Clear()
        TextBox122.DataBindings.Clear()
        TextBox123.DataBindings.Clear()
        TextBox124.DataBindings.Clear()
        TextBox125.DataBindings.Clear()
        TextBox126.DataBindings.Clear()
        TextBox127.DataBindings.Clear()
        TextBox128.DataBindings.Clear()
        TextBox129.DataBindings.Clear()
        TextBox140.DataBindings.Clear()
        TextBox141.DataBindings.Clear()
        TextBox142.DataBindings.Clear()
        TextBox143.DataBindings.Clear()
        TextBox144.DataBindings.Clear()
        TextBox145.DataBindings.Clear()
        TextBox146.DataBindings.Clear()
        TextBox147.DataBindings.Clear()
        TextBox148.DataBindings.Clear()
        TextBox36.DataBindings.Clear()
        TextBox35.DataBindings.Clear()
        TextBox60.DataBindings.Clear()
        TextBox59.DataBindings.Clear()
        TextBox58.DataBindings.Clear()
        TextBox57.DataBindings.Clear()
        TextBox56.DataBindings.Clear()
        TextBox55.DataBindings.Clear()
        TextBox54.DataBindings.Clear()
        TextBox53.DataBindings.Clear()
        TextBox52.DataBindings.Clear()
        TextBox51.DataBindings.Clear()
        TextBox50.DataBindings.Clear()
        TextBox49.DataBindings.Clear()
        TextBox48.DataBindings.Clear()
        TextBox47.DataBindings.Clear()
        TextBox46.DataBindings.Clear()
        TextBox45.DataBindings.Clear()
        TextBox44.DataBindings.Clear()
        TextBox43.DataBindings.Clear()
        ' These clears cover the same TextBox400-range block that FillData binds to the thnlalu_
        ' columns.
        TextBox400.DataBindings.Clear()
        TextBox401.DataBindings.Clear()
        TextBox402.DataBindings.Clear()
        TextBox403.DataBindings.Clear()
        TextBox404.DataBindings.Clear()
        TextBox405.DataBindings.Clear()
        TextBox406.DataBindings.Clear()
        TextBox407.DataBindings.Clear()
        TextBox408.DataBindings.Clear()
        TextBox409.DataBindings.Clear()
        TextBox410.DataBindings.Clear()
        TextBox411.DataBindings.Clear()
        TextBox412.DataBindings.Clear()
        TextBox413.DataBindings.Clear()
        TextBox414.DataBindings.Clear()
        TextBox415.DataBindings.Clear()
        TextBox416.DataBindings.Clear()
        TextBox417.DataBindings.Clear()
        TextBox418.DataBindings.Clear()
        TextBox419.DataBindings.Clear()
        TextBox420.DataBindings.Clear()
        TextBox421.DataBindings.Clear()
        TextBox422.DataBindings.Clear()
        TextBox423.DataBindings.Clear()
        TextBox424.DataBindings.Clear()
        TextBox425.DataBindings.Clear()
        TextBox426.DataBindings.Clear()
        TextBox427.DataBindings.Clear()
        TextBox428.DataBindings.Clear()
        TextBox429.DataBindings.Clear()
        TextBox430.DataBindings.Clear()
        TextBox431.DataBindings.Clear()
        TextBox432.DataBindings.Clear()
        TextBox433.DataBindings.Clear()
        TextBox434.DataBindings.Clear()
        TextBox435.DataBindings.Clear()
        TextBox436.DataBindings.Clear()
        TextBox437.DataBindings.Clear()
        TextBox438.DataBindings.Clear()
        TextBox439.DataBindings.Clear()
        TextBox440.DataBindings.Clear()
        TextBox441.DataBindings.Clear()
        TextBox442.DataBindings.Clear()
        TextBox443.DataBindings.Clear()
        TextBox444.DataBindings.Clear()

        ' Matches the pendaftar_terbuka pair bound in FillData.
        TextBox109.DataBindings.Clear()
        TextBox131.DataBindings.Clear()

        ' Matches the pendaftar_lb, pendaftar_mu and pendaftar_lain boxes, which FillData binds in
        ' the same interleaved order rather than in box-number order.
        TextBox106.DataBindings.Clear()
        TextBox105.DataBindings.Clear()
        TextBox108.DataBindings.Clear()
        TextBox130.DataBindings.Clear()
        TextBox107.DataBindings.Clear()
        TextBox104.DataBindings.Clear()

        ' Matches the terima_terbuka, terima_lb, terima_mu and terima_lain boxes.
        TextBox134.DataBindings.Clear()
        TextBox135.DataBindings.Clear()
        TextBox133.DataBindings.Clear()
        TextBox132.DataBindings.Clear()
        TextBox138.DataBindings.Clear()
        TextBox139.DataBindings.Clear()
        TextBox137.DataBindings.Clear()
        TextBox136.DataBindings.Clear()

        ' Matches the thn_lalu_kls boxes, whose box numbers are not in column order.
        TextBox154.DataBindings.Clear()
        TextBox152.DataBindings.Clear()
        TextBox153.DataBindings.Clear()
        TextBox150.DataBindings.Clear()
        TextBox151.DataBindings.Clear()
        TextBox149.DataBindings.Clear()

        ' Matches the five ppdb_ boxes bound at the end of FillData.
        TextBox157.DataBindings.Clear()
        TextBox158.DataBindings.Clear()
        TextBox156.DataBindings.Clear()
        TextBox155.DataBindings.Clear()
        TextBox159.DataBindings.Clear()


    End Sub
	''' <summary>
	''' The sql text is executed exactly as passed, and every column name used in the Binding calls
	''' below must appear in its result. If a name is missing, that binding throws, control jumps to
	''' the Catch, and the boxes later in the list stay unbound until the next successful call.
	''' </summary>
	Public Sub FillData(sql As String)
		Try

			' The connection is never opened here. Adapter Fill opens a closed connection itself
			' and closes it again once the rows are read, so the connection is already closed by
			' the time the bindings are added.
			Dim koneksi As New OleDbConnection(MyconnStr)
			Dim Mkode As String = ""

			Dim TP As String = ""

			' Bindings go before the text is blanked. That way the empty strings written next are
			' not tied to rows of the previous table, and the Add calls further down do not hit a
			' box that still has a Text binding.
			ClearBinding()
			' This also blanks top-level text boxes that FillData never binds, so no value from an
			' earlier query is left showing on the form.
			ClearText()

			' Fresh objects replace the ones left by the previous call, so the form-level fields
			' refer to this query's adapter, table and command.
			Adapt = New OleDbDataAdapter
			Table = New DataTable
			Cmd = New OleDbCommand(sql)

			' The command was built without a connection, so it must be attached before Fill.
			' Otherwise Fill fails with an InvalidOperationException.
			Adapt.SelectCommand = Cmd
			Adapt.SelectCommand.Connection = koneksi
			' Fill creates the table's columns from the query's result schema and appends one
			' DataRow per returned record. Column names therefore come from the SQL (including any
			' aliases), not from a fixed table definition.
			Adapt.Fill(Table)

			' Re-pointing the binding source resets its position to the first row. With an empty
			' result, Current is Nothing and the bound boxes have no row to show, so they keep the
			' blank text set by ClearText.
			BSource.DataSource = Table
			' The navigator moves BSource's position, and all bindings below share BSource.
			' Stepping to another record therefore updates every box together; for example, moving
			' to row 2 makes TextBox23 show row 2's rekap_siswasaatini_lk.
			BNav.BindingSource = BSource

			Dim row As DataRowView

			row = BSource.Current

			' The final True enables formatting, so numeric and other non-string cells are
			' converted to text by the binding rather than by hand. Box numbers do not follow
			' column order; for example, TextBox23 takes the _lk column and TextBox1 the _pr
			' column, and these Add calls are the only record of which box shows which column.
			TextBox23.DataBindings.Add(New Binding("Text", BSource, "rekap_siswasaatini_lk", True))
			TextBox1.DataBindings.Add(New Binding("Text", BSource, "rekap_siswasaatini_pr", True))
			TextBox34.DataBindings.Add(New Binding("Text", BSource, "rekap_siswathnlalu_lk", True))
			TextBox33.DataBindings.Add(New Binding("Text", BSource, "rekap_siswathnlalu_pr", True))
			TextBox26.DataBindings.Add(New Binding("Text", BSource, "rekap_rombel_10", True))
			TextBox25.DataBindings.Add(New Binding("Text", BSource, "rekap_rombel_11", True))
			TextBox24.DataBindings.Add(New Binding("Text", BSource, "rekap_rombel_12ipa", True))
			TextBox22.DataBindings.Add(New Binding("Text", BSource, "rekap_rombel_12ips", True))
			TextBox21.DataBindings.Add(New Binding("Text", BSource, "rekap_rombel_12bahasa", True))
			TextBox20.DataBindings.Add(New Binding("Text", BSource, "rekap_rombel_12agama", True))
			TextBox13.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludo_10_lk", True))
			TextBox12.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludo_10_pr", True))
			TextBox3.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludo_11_lk", True))
			TextBox2.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludo_11_pr", True))
			TextBox5.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludo_12ipa_lk", True))
			TextBox4.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludo_12ipa_pr", True))
			TextBox15.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludo_12ips_lk", True))
			TextBox14.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludo_12ips_pr", True))
			TextBox17.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludo_12bhs_lk", True))
			TextBox16.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludo_12bhs_pr", True))
			TextBox19.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludo_12agama_lk", True))
			TextBox18.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludo_12agama_pr", True))
			TextBox32.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaluulang_10_lk", True))
			TextBox31.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaluulang_10_pr", True))
			TextBox30.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaluulang_11_lk", True))
			TextBox29.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaluulang_11_pr", True))
			TextBox28.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaluulang_12ipa_lk", True))
			TextBox27.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaluulang_12ipa_pr", True))
			TextBox11.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaluulang_12ips_lk", True))
			TextBox10.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaluulang_12ips_pr", True))
			TextBox9.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaluulang_12bhs_lk", True))
			TextBox8.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaluulang_12bhs_pr", True))
			TextBox7.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaluulang_12agama_lk", True))
			TextBox6.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaluulang_12agama_pr", True))
			' From here the form-level boxes in the 100s are bound; ClearBinding lists them in the
			' same sequence.
			TextBox100.DataBindings.Add(New Binding("Text", BSource, "rekap_siswasaatini_11_lk", True))
			TextBox101.DataBindings.Add(New Binding("Text", BSource, "rekap_siswasaatini_11_pr", True))
			TextBox102.DataBindings.Add(New Binding("Text", BSource, "rekap_siswasaatini_12_lk", True))
			TextBox103.DataBindings.Add(New Binding("Text", BSource, "rekap_siswasaatini_12_pr", True))
			' The pendaftar_ and terima_ blocks use the same five suffixes (mts, smp, pontren, ln,
			' paket), each as an _lk/_pr pair. Boxes 110-119 and 120-129 run in step, one pair per
			' suffix.
			TextBox110.DataBindings.Add(New Binding("Text", BSource, "pendaftar_mts_lk", True))
			TextBox111.DataBindings.Add(New Binding("Text", BSource, "pendaftar_mts_pr", True))
			TextBox112.DataBindings.Add(New Binding("Text", BSource, "pendaftar_smp_lk", True))
			TextBox113.DataBindings.Add(New Binding("Text", BSource, "pendaftar_smp_pr", True))
			TextBox114.DataBindings.Add(New Binding("Text", BSource, "pendaftar_pontren_lk", True))
			TextBox115.DataBindings.Add(New Binding("Text", BSource, "pendaftar_pontren_pr", True))
			TextBox116.DataBindings.Add(New Binding("Text", BSource, "pendaftar_ln_lk", True))
			TextBox117.DataBindings.Add(New Binding("Text", BSource, "pendaftar_ln_pr", True))
			TextBox118.DataBindings.Add(New Binding("Text", BSource, "pendaftar_paket_lk", True))
			TextBox119.DataBindings.Add(New Binding("Text", BSource, "pendaftar_paket_pr", True))
			TextBox120.DataBindings.Add(New Binding("Text", BSource, "terima_mts_lk", True))
			TextBox121.DataBindings.Add(New Binding("Text", BSource, "terima_mts_pr", True))
			TextBox122.DataBindings.Add(New Binding("Text", BSource, "terima_smp_lk", True))
			TextBox123.DataBindings.Add(New Binding("Text", BSource, "terima_smp_pr", True))
			TextBox124.DataBindings.Add(New Binding("Text", BSource, "terima_pontren_lk", True))
			TextBox125.DataBindings.Add(New Binding("Text", BSource, "terima_pontren_pr", True))
			TextBox126.DataBindings.Add(New Binding("Text", BSource, "terima_ln_lk", True))
			TextBox127.DataBindings.Add(New Binding("Text", BSource, "terima_ln_pr", True))
			TextBox128.DataBindings.Add(New Binding("Text", BSource, "terima_paket_lk", True))
			TextBox129.DataBindings.Add(New Binding("Text", BSource, "terima_paket_pr", True))
			' Boxes 140-148 continue the rekap_ group with the thnlalu columns for grades 11 and
			' 12, three rombel_tahunlalu columns and the lulusan pair.
			TextBox140.DataBindings.Add(New Binding("Text", BSource, "rekap_siswathnlalu_11_lk", True))
			TextBox141.DataBindings.Add(New Binding("Text", BSource, "rekap_siswathnlalu_11_pr", True))
			TextBox142.DataBindings.Add(New Binding("Text", BSource, "rekap_siswathnlalu_12_lk", True))
			TextBox143.DataBindings.Add(New Binding("Text", BSource, "rekap_siswathnlalu_12_pr", True))
			TextBox144.DataBindings.Add(New Binding("Text", BSource, "rekap_rombel_tahunlalu_10", True))
			TextBox145.DataBindings.Add(New Binding("Text", BSource, "rekap_rombel_tahunlalu_11", True))
			TextBox146.DataBindings.Add(New Binding("Text", BSource, "rekap_rombel_tahunlalu_12", True))
			TextBox147.DataBindings.Add(New Binding("Text", BSource, "lulusan_lk", True))
			TextBox148.DataBindings.Add(New Binding("Text", BSource, "lulusan_pr", True))
			TextBox36.DataBindings.Add(New Binding("Text", BSource, "siswabaru_lk", True))
			TextBox35.DataBindings.Add(New Binding("Text", BSource, "siswabaru_pr", True))
			' The pindahm, pindahk and thnlaludom groups each give an _lk/_pr pair for 10, 11 and
			' 12. Box numbers count down from 60 to 43 as the columns advance.
			TextBox60.DataBindings.Add(New Binding("Text", BSource, "rekap_pindahm_10_lk", True))
			TextBox59.DataBindings.Add(New Binding("Text", BSource, "rekap_pindahm_10_pr", True))
			TextBox58.DataBindings.Add(New Binding("Text", BSource, "rekap_pindahm_11_lk", True))
			TextBox57.DataBindings.Add(New Binding("Text", BSource, "rekap_pindahm_11_pr", True))
			TextBox56.DataBindings.Add(New Binding("Text", BSource, "rekap_pindahm_12_lk", True))
			TextBox55.DataBindings.Add(New Binding("Text", BSource, "rekap_pindahm_12_pr", True))
			TextBox54.DataBindings.Add(New Binding("Text", BSource, "rekap_pindahk_10_lk", True))
			TextBox53.DataBindings.Add(New Binding("Text", BSource, "rekap_pindahk_10_pr", True))
			TextBox52.DataBindings.Add(New Binding("Text", BSource, "rekap_pindahk_11_lk", True))
			TextBox51.DataBindings.Add(New Binding("Text", BSource, "rekap_pindahk_11_pr", True))
			TextBox50.DataBindings.Add(New Binding("Text", BSource, "rekap_pindahk_12_lk", True))
			TextBox49.DataBindings.Add(New Binding("Text", BSource, "rekap_pindahk_12_pr", True))
			TextBox48.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludom_10_lk", True))
			TextBox47.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludom_10_pr", True))
			TextBox46.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludom_11_lk", True))
			TextBox45.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludom_11_pr", True))
			TextBox44.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludom_12_lk", True))
			TextBox43.DataBindings.Add(New Binding("Text", BSource, "rekap_thnlaludom_12_pr", True))


			' The thnlalu_ block binds boxes 400 upward strictly in column order: awal, pindahm,
			' pindahk, dom and dok each cover grades 10, 11 and 12 as _lk/_pr pairs.
			TextBox400.DataBindings.Add(New Binding("Text", BSource, "thnlalu_awal_10_lk", True))
			TextBox401.DataBindings.Add(New Binding("Text", BSource, "thnlalu_awal_10_pr", True))
			TextBox402.DataBindings.Add(New Binding("Text", BSource, "thnlalu_awal_11_lk", True))
			TextBox403.DataBindings.Add(New Binding("Text", BSource, "thnlalu_awal_11_pr", True))
			TextBox404.DataBindings.Add(New Binding("Text", BSource, "thnlalu_awal_12_lk", True))
			TextBox405.DataBindings.Add(New Binding("Text", BSource, "thnlalu_awal_12_pr", True))
			TextBox406.DataBindings.Add(New Binding("Text", BSource, "thnlalu_pindahm_10_lk", True))
			TextBox407.DataBindings.Add(New Binding("Text", BSource, "thnlalu_pindahm_10_pr", True))
			TextBox408.DataBindings.Add(New Binding("Text", BSource, "thnlalu_pindahm_11_lk", True))
			TextBox409.DataBindings.Add(New Binding("Text", BSource, "thnlalu_pindahm_11_pr", True))
			TextBox410.DataBindings.Add(New Binding("Text", BSource, "thnlalu_pindahm_12_lk", True))
			TextBox411.DataBindings.Add(New Binding("Text", BSource, "thnlalu_pindahm_12_pr", True))
			TextBox412.DataBindings.Add(New Binding("Text", BSource, "thnlalu_pindahk_10_lk", True))
			TextBox413.DataBindings.Add(New Binding("Text", BSource, "thnlalu_pindahk_10_pr", True))
			TextBox414.DataBindings.Add(New Binding("Text", BSource, "thnlalu_pindahk_11_lk", True))
			TextBox415.DataBindings.Add(New Binding("Text", BSource, "thnlalu_pindahk_11_pr", True))
			TextBox416.DataBindings.Add(New Binding("Text", BSource, "thnlalu_pindahk_12_lk", True))
			TextBox417.DataBindings.Add(New Binding("Text", BSource, "thnlalu_pindahk_12_pr", True))
			TextBox418.DataBindings.Add(New Binding("Text", BSource, "thnlalu_dom_10_lk", True))
			TextBox419.DataBindings.Add(New Binding("Text", BSource, "thnlalu_dom_10_pr", True))
			TextBox420.DataBindings.Add(New Binding("Text", BSource, "thnlalu_dom_11_lk", True))
			TextBox421.DataBindings.Add(New Binding("Text", BSource, "thnlalu_dom_11_pr", True))
			TextBox422.DataBindings.Add(New Binding("Text", BSource, "thnlalu_dom_12_lk", True))
			TextBox423.DataBindings.Add(New Binding("Text", BSource, "thnlalu_dom_12_pr", True))
			TextBox424.DataBindings.Add(New Binding("Text", BSource, "thnlalu_dok_10_lk", True))
			TextBox425.DataBindings.Add(New Binding("Text", BSource, "thnlalu_dok_10_pr", True))
			TextBox426.DataBindings.Add(New Binding("Text", BSource, "thnlalu_dok_11_lk", True))
			TextBox427.DataBindings.Add(New Binding("Text", BSource, "thnlalu_dok_11_pr", True))
			TextBox428.DataBindings.Add(New Binding("Text", BSource, "thnlalu_dok_12_lk", True))
			TextBox429.DataBindings.Add(New Binding("Text", BSource, "thnlalu_dok_12_pr", True))
			' The thnlalu_naik columns exist here for grades 10 and 11 only.
			TextBox430.DataBindings.Add(New Binding("Text", BSource, "thnlalu_naik_10_lk", True))
			TextBox431.DataBindings.Add(New Binding("Text", BSource, "thnlalu_naik_10_pr", True))
			TextBox432.DataBindings.Add(New Binding("Text", BSource, "thnlalu_naik_11_lk", True))
			TextBox433.DataBindings.Add(New Binding("Text", BSource, "thnlalu_naik_11_pr", True))

			' The numbering jumps from TextBox433 to TextBox440, and the thnlalu_lulus pair is
			' bound for grade 12 only. The three thnlalu_rombel columns carry no _lk/_pr suffix.
			TextBox440.DataBindings.Add(New Binding("Text", BSource, "thnlalu_lulus_12_lk", True))
			TextBox441.DataBindings.Add(New Binding("Text", BSource, "thnlalu_lulus_12_pr", True))
			TextBox442.DataBindings.Add(New Binding("Text", BSource, "thnlalu_rombel_10", True))
			TextBox443.DataBindings.Add(New Binding("Text", BSource, "thnlalu_rombel_11", True))
			TextBox444.DataBindings.Add(New Binding("Text", BSource, "thnlalu_rombel_12", True))


			' The terbuka, lb, mu and lain pendaftar boxes were placed after the earlier blocks,
			' so their box numbers are scattered rather than sequential.
			TextBox109.DataBindings.Add(New Binding("Text", BSource, "pendaftar_terbuka_lk", True))
			TextBox131.DataBindings.Add(New Binding("Text", BSource, "pendaftar_terbuka_pr", True))

			TextBox106.DataBindings.Add(New Binding("Text", BSource, "pendaftar_lb_lk", True))
			TextBox105.DataBindings.Add(New Binding("Text", BSource, "pendaftar_lb_pr", True))
			TextBox108.DataBindings.Add(New Binding("Text", BSource, "pendaftar_mu_lk", True))
			TextBox130.DataBindings.Add(New Binding("Text", BSource, "pendaftar_mu_pr", True))
			TextBox107.DataBindings.Add(New Binding("Text", BSource, "pendaftar_lain_lk", True))
			TextBox104.DataBindings.Add(New Binding("Text", BSource, "pendaftar_lain_pr", True))

			' These terima_ columns use the same four suffixes as the pendaftar_ group just above,
			' again as _lk/_pr pairs.
			TextBox134.DataBindings.Add(New Binding("Text", BSource, "terima_terbuka_lk", True))
			TextBox135.DataBindings.Add(New Binding("Text", BSource, "terima_terbuka_pr", True))
			TextBox133.DataBindings.Add(New Binding("Text", BSource, "terima_lb_lk", True))
			TextBox132.DataBindings.Add(New Binding("Text", BSource, "terima_lb_pr", True))
			TextBox138.DataBindings.Add(New Binding("Text", BSource, "terima_mu_lk", True))
			TextBox139.DataBindings.Add(New Binding("Text", BSource, "terima_mu_pr", True))
			TextBox137.DataBindings.Add(New Binding("Text", BSource, "terima_lain_lk", True))
			TextBox136.DataBindings.Add(New Binding("Text", BSource, "terima_lain_pr", True))


			' The thn_lalu_kls columns are a separate family from the thnlalu_ ones above, so the
			' exact spelling of each name must match the query's column.
			TextBox154.DataBindings.Add(New Binding("Text", BSource, "thn_lalu_kls10_lk", True))
			TextBox152.DataBindings.Add(New Binding("Text", BSource, "thn_lalu_kls10_pr", True))
			TextBox153.DataBindings.Add(New Binding("Text", BSource, "thn_lalu_kls11_lk", True))
			TextBox150.DataBindings.Add(New Binding("Text", BSource, "thn_lalu_kls11_pr", True))
			TextBox151.DataBindings.Add(New Binding("Text", BSource, "thn_lalu_kls12_lk", True))
			TextBox149.DataBindings.Add(New Binding("Text", BSource, "thn_lalu_kls12_pr", True))

			' The ppdb_ columns are single values with no _lk/_pr split, each bound to one box.
			TextBox157.DataBindings.Add(New Binding("Text", BSource, "ppdb_daya", True))
			TextBox158.DataBindings.Add(New Binding("Text", BSource, "ppdb_daftar", True))
			TextBox156.DataBindings.Add(New Binding("Text", BSource, "ppdb_terima", True))
			TextBox155.DataBindings.Add(New Binding("Text", BSource, "ppdb_nilai_t", True))
			TextBox159.DataBindings.Add(New Binding("Text", BSource, "ppdb_nilai_r", True))

			' Fill has already closed the connection, so Close has no effect here, and Dispose
			' releases it. Both lines run only when every step above succeeded.
			koneksi.Close()
			koneksi.Dispose()
		Catch ex As Exception
			' Any failure in loading or binding is reported here, and the method returns normally.
			' The caller cannot tell from the return whether the form was filled.
			MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan saat menampilkan  data rekap Siswa", MessageBoxButtons.OK, MessageBoxIcon.Error)
		Finally

		End Try

	End Sub


End Class
