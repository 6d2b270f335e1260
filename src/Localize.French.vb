' Adds a French table to Localize whose keys are the short interface labels plus one profile
' message, not the full message set of the Chinese table. Localize.L has no French branch, so a
' French locale takes the default path and returns the English text unchanged.
Partial Public Class Localize
  Protected Friend Class French
    
    ''' <summary>
    ''' The field itself is Protected Friend, so only this assembly or derived classes can read it.
    ''' Pack titles get French names; for example, "Seasons" becomes "Saisons".
    ''' </summary>
    Protected Friend Shared Localize as New Dictionary(Of String,String) from {
   {"Start Launcher","Start Launcher"},
   {"Start Game","Start Game"},
   {"Start Game Without CC","Start Game Without CC"},
   {"EP","Extensions"},
   {"SP","Kits"},
   {"Game Control","Game Control"},
   {"User Profile Control","User Profile Control"},
   {"Save Profile","Save Profile"},
   {"Load Profile","Load Profile"},
   {"Profile has been successfully loaded!","Profile has been successfully loaded!"},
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
End Class
