''' <summary>
''' Maps the same English interface labels to French display text through one shared dictionary. The
''' game packs get French titles, while the control labels stay in English.
''' </summary>
Public Class French
    ''' <summary>
    ''' Lookup is by exact, case-sensitive key: "Pets" returns "Animaux &amp; Cie", "Start Game"
    ''' returns itself, and "EP" returns "Extensions". The indexer throws KeyNotFoundException for a
    ''' label not listed here.
    ''' </summary>
    Public Shared Localize As New Dictionary(Of String,String) From {
   {"Start Launcher","Start Launcher"},
   {"Start Game","Start Game"},
   {"Start Game Without CC","Start Game Without CC"},
   {"EP","Extensions"},
   {"SP","Kits"},
   {"Game Control","Game Control"},
   {"User Profile Control","User Profile Control"},
   {"Save Profile","Save Profile"},
   {"Load Profile","Load Profile"},
   {"Load Profile From Save","Load Profile From Save"},
   {"Ambitions","Ambitions"},
   {"Generations","Générations"},
   {"World Adventures","Destination Aventure"},
   {"Late Night","Accès VIP"},
   {"Showtime","Showtime"},
   {"Pets","Animaux & Cie"},
   {"Supernatural","Super-Pouvoirs"},
   {"Seasons","Saisons"},
   {"University Life","University"},
   {"Island Paradise","Île de Rêve"},
   {"High-End Loft","Inspiration Loft"},
   {"Fast Lane","Vitesse Ultime!"},
   {"Outdoor Living","Jardin de style"},
   {"Town Life","Vie Citadine"},
   {"Master Suite","Suites de Rêve"},
   {"Katy Perry","Katy Perry"},
   {"Diesel","Diesel"},
   {"Exit","Exit"}
 } 
End Class
