<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 14
        Me.ListBox3.Items.AddRange(New Object() {"9F", "9F Cabrio [RET]", "Adder", "Air Ambulance [1]", "Airport Bus", "Airtug", "Akuma", "Alpha [DLC]", "Ambulance", "Annihilator [ON]", "Asea", "Asterope", "Atomic Blimp [CE] [SP]", "Bagger", "Baller", "Banshee", "Barracks", "Barracks Semi", "Bati 801", "Bati 801RR", "BeeJay XL", "Benson", "Besra [DLC]", "Biff", "Bifta [DLC]", "Bison", "Blade [DLC]", "Blazer", "Blazer Lifeguard", "Blista", "Blista Compact [EV]", "Bobcat", "Bodhi", "Boxville", "Brawler [DLC]", "Buccaneer", "Buffalo", "Buffalo S", "Bullet", "Burger Shot Stallion [EV] [RP]", "Burrito", "Bus", "Buzzard", "Buzzard Attack Chopper", "Caddy", "Camper", "Carbon RS [CE]", "Carbonizzare [RET]", "Cargo Plane [SP]", "Cargobob", "Casco [DLC] [ON]", "Cavalcade", "Cheetah", "Chino [DLC]", "Clown Van", "Cognoscenti Cabrio [RET]", "Comet", "Coquette", "Coquette BlackFin [DLC]", "Coquette Classic [DLC]", "Crusader", "Cuban 800", "Cutter [SP]", "Daemon", "Dashound", "Dilettante", "Dinghy", "Dock Handler", "Docktug", "Dodo [EV] [RP]", "Dominator", "Double T", "Dozer", "Dubsta", "Dubsta 6x6 [DLC]", "Duke O'Death [EV] [RP] [SP]", "Dukes [EV]", "Dump", "Dune Buggy", "Duneloader", "Duster", "Elegy RH8 [R*]", "Emperor", "Enduro [DLC]", "Entity XF", "Exemplar", "F620", "FIB", "FIB Buffalo [2]", "FQ 2", "Faggio", "Felon", "Felon GT [RET]", "Feltzer", "Fieldmaster", "Fire Truck", "Flatbed", "Forklift", "Frogger", "Fugitive", "Furore GT [DLC]", "Fusilade", "Futo", "Gang Burrito", "Gauntlet", "Glendale [DLC]", "Go Go Monkey Blista [EV] [RP]", "Granger", "Gresley", "Guardian [DLC] [ON]", "Habanero", "Hakuchou [DLC]", "Hauler", "Hexer", "Hot Rod Blazer", "Hotknife [CE]", "Huntley S [DLC]", "Hydra [DLC] [ON]", "Infernus", "Ingot", "Injection", "Innovation [DLC]", "Insurgent Pick-Up [DLC] [ON]", "Insurgent [DLC] [ON]", "Interceptor [3]", "Intruder", "Issi [RET]", "JB 700", "Jackal", "Jester (Racecar) [DLC]", "Jester [DLC]", "Jet [SP]", "Jetmax", "Journey", "Kalahari [DLC]", "Khamelion [ON]", "Kraken [EV] [RP]", "Kuruma (Armored) [DLC] [ON]", "Kuruma [DLC] [ON]", "Landstalker", "Lawn Mower", "Lectro [DLC] [ON]", "Lifeguard [SP]", "Luxor", "Luxor Deluxe [DLC]", "Mallard", "Mammatus", "Manana", "Marquis", "Marshall [EV] [RP]", "Massacro (Racecar) [DLC]", "Massacro [DLC]", "Maverick", "Mesa", "Mesa (Merryweather)", "Miljet [DLC]", "Minivan", "Mixer", "Monroe", "Mule", "Nemesis", "Oracle", "Oracle XS", "Osiris [DLC]", "P-996 LAZER", "PCJ 600", "Packer", "Panto [DLC]", "Paradise [DLC]", "Park Ranger", "Patriot", "Penumbra", "Peyote", "Phantom", "Phoenix", "Picador", "Pigalle [DLC]", "Pisswasser Dominator [EV] [RP]", "Police Bike", "Police Buffalo [4] [SP]", "Police Cruiser", "Police Maverick", "Police Prison Bus", "Police Rancher [SP]", "Police Riot", "Police Roadcruiser [SP]", "Police Transporter", "Pony", "Pounder", "Prairie", "Predator", "Premier", "Primo", "Radius", "Rancher XL", "Rapid GT", "Rapid GT (Convertible) [RET]", "Rat-Loader", "Rat-Truck [DLC]", "Rebel", "Redwood Gauntlet [EV] [RP]", "Regina", "Rental Shuttle Bus", "Rhapsody [DLC]", "Rhino Tank", "Ripley", "Rocoto", "Romero Hearse", "Roosevelt [DLC]", "Rubble", "Ruffian", "Ruiner", "Rumpo", "Sabre Turbo", "Sadler", "Sanchez", "Sandking SWB", "Sandking XL", "Savage [DLC] [ON]", "Schafter", "Schwartzer", "Scrap Truck", "Seashark", "Seminole", "Sentinel XS", "Sentinel [RET]", "Serrano", "Shamal", "Sheriff Cruiser", "Sheriff SUV", "Skylift [SP]", "Slamvan [DLC]", "Sovereign [DLC]", "Space Docker [SP]", "Speeder [DLC]", "Speedo", "Sprunk Buffalo [EV] [RP]", "Squalo", "Stallion [EV]", "Stanier", "Stinger", "Stinger GT [ON]", "Stirling GT [DLC]", "Stockade", "Stratum", "Stretch", "Submersible", "Sultan", "Suntrap", "Super Diamond", "Surano [RET]", "Surfer", "Surge", "Swift Deluxe [DLC]", "Swift [DLC]", "T20 [DLC]", "Taco Van", "Tailgater", "Taxi", "Technical [DLC] [ON]", "The Liberator [DLC]", "Thrust [DLC]", "Tipper", "Titan", "Tornado", "Toro [DLC]", "Tourbus", "Towtruck (small) [SP]", "Towtruck [SP]", "Tractor", "Trashmaster", "Tropic", "Turismo R [DLC]", "Unmarked Cruiser [SP]", "Utility Truck", "Utility Truck (small)", "Vacca", "Vader", "Valkyrie [DLC] [ON]", "Velum", "Vestra [DLC]", "Vigero", "Vindicator [DLC]", "Virgo [DLC]", "Voltic", "Voodoo", "Warrener [DLC]", "Washington", "Windsor [DLC]", "Xero Blimp [EV] [RP] [SP]", "Youga", "Z-Type", "Zentorno [DLC]", "Zion", "Zion Cabrio [RET]"})
        Me.ListBox3.Location = New System.Drawing.Point(12, 39)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(349, 256)
        Me.ListBox3.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ITC Avant Garde Std Md", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "VEHICLE LIST"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("ITC Avant Garde Std Md", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(238, 301)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 33)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "SELECT"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(373, 339)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox3)
        Me.Font = New System.Drawing.Font("ITC Avant Garde Std Md", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transport List"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
