''' <summary>
''' Maps the English interface labels to German display text in one shared dictionary, translating
''' both the control labels and the pack titles.
''' </summary>
Public Class German
    ''' <summary>
    ''' Some launch labels add the game name; for example, "Start Game" gives "Sims3 starten". A few
    ''' titles, such as "Late Night" and "Supernatural", stay in English. A missing key throws
    ''' KeyNotFoundException through the indexer.
    ''' </summary>
    Public Shared Localize As New Dictionary(Of String,String) From {
   {"Start Launcher","Sims3 Launcher starten"},
   {"Start Game","Sims3 starten"},
   {"Start Game Without CC","Sims3 ohne CC starten"},
   {"EP","Erweiterungspakete"},
   {"SP","Mini-Add-Ons"},
   {"Game Control","Spiel"},
   {"User Profile Control","Nutzerprofile"},
   {"Save Profile","Profil speichern"},
   {"Load Profile","Profil laden"},
   {"Load Profile From Save","Gespeicherte Spiele laden"},
   {"Ambitions","Traumkarrieren"},
   {"Generations","Lebensfreude"},
   {"World Adventures","Reiseabenteuer"},
   {"Late Night","Late Night"},
   {"Showtime","Showtime"},
   {"Pets","Einfach Tierisch"},
   {"Supernatural","Supernatural"},
   {"Seasons","Jahreszeiten"},
   {"University Life","Wildes Studentenleben"},
   {"Island Paradise","Inselparadies"},
   {"High-End Loft","Luxus"},
   {"Fast Lane","Gib Gas"},
   {"Outdoor Living","Design Garten"},
   {"Town Life","Stadt"},
   {"Master Suite","Traumsuite"},
   {"Katy Perry","Katy Perry"},
   {"Diesel","Diesel"},
   {"Exit","Beenden"}
 } 
End Class
