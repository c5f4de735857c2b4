Partial Public Class DataSetRozrachunki
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_rozrachunki_wykaz_transakcji_do_rozliczeniaRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_rozrachunki_wykaz_transakcji_do_rozliczeniaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_wydruk_transakcji_nierozliczonychRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_wydruk_transakcji_nierozliczonychRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_wydruk_potwierdzenia_saldaRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_wydruk_potwierdzenia_saldaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_rozrachunki_wykaz_transakcji_rozliczonychRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_rozrachunki_wykaz_transakcji_rozliczonychRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_wydruk_wezwania_do_zaplatyRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_wydruk_wezwania_do_zaplatyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub rachunki_bankoweRowChangeEventHandler(ByVal sender As Object, ByVal e As rachunki_bankoweRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub przelewyRowChangeEventHandler(ByVal sender As Object, ByVal e As przelewyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_rozrachunki_wykaz_transakcji_do_przelewowRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_rozrachunki_wykaz_transakcji_do_przelewowRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_rozrachunki_wykaz_procedur_przelewowRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_rozrachunki_wykaz_procedur_przelewowRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub oprocentowanieRowChangeEventHandler(ByVal sender As Object, ByVal e As oprocentowanieRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_wydruk_transakcji_rozliczonychRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_wydruk_transakcji_rozliczonychRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_rozrachunki_wykaz_procedur_wyciagowRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_rozrachunki_wykaz_procedur_wyciagowRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_wydruk_potwierdzenia_salda_zerowegoRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_wydruk_potwierdzenia_salda_zerowegoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_rozrachunki_wykaz_transakcji_do_zaplatyRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_rozrachunki_wykaz_transakcji_do_zaplatyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_wydruk_struktury_naleznosci_i_zobowiazanRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_wydruk_struktury_naleznosci_i_zobowiazanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_wydruk_transakcji_zlych_dlugowRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_wydruk_transakcji_zlych_dlugowRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_wykaz_przelewowRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_wykaz_przelewowRowChangeEvent)
End Class
