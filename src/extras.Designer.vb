<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class extras
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ListBox8 = New System.Windows.Forms.ListBox()
        Me.ListBox9 = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(218, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "How To Change Player Spawns"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(236, 41)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(215, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "How To Move Other Spawns Back"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 41)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(218, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "How To Change Spawns Back To Normal"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(236, 70)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(215, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "List Of BSP's"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"This will teach you how to change the player spawns back to normal depending on whether", "you did a BSP conversion to a MP map or a SP map. ", "_______________________________________________________", "How to change player spawns Back to normal while using a MP map.", "====================================================", "First, open your original MP map (The one you took the bsp from) and ", "click on [+ scnr]. ", "", "Second, open your bsp conversed gemini (the one you built the bsp", "into) and go to [+scnr].", "", "Third, go back to your original MP map and right-click where it shows", "the reflexives (the right hand side of entity) and click, ""Clone Chunk"". ", "Then, find ""player spawns"" (I think its chunk #52.) And highlight it", "(click it) and click the button named ""Copy To Clipboard"".", "", "Next, go to your modded Gemini map and right-click where it shows", "the reflexives and click, ""Clone Chunk"". Then, highlight ""Player Spawns""", "and hit, ""Overwrite Reflexive/Chunk"". After that, click the button named", """Add Meta To Map"".", "_______________________________________________________"})
        Me.ListBox1.Location = New System.Drawing.Point(12, 100)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(738, 433)
        Me.ListBox1.TabIndex = 4
        Me.ListBox1.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Items.AddRange(New Object() {"This will teach you how to change the player spawns back to normal depending on whether", "you did a BSP conversion to a MP map or a SP map. ", "_______________________________________________________", "How to change player spawns Back to normal while using a SP map.", "====================================================", "First, open your modded gemini map (The one you built the bsp into) and ", "click on [+ sbsp]", "", "Second, Click on the blue cross at the top of entity and click on ""View BSP"".", "", "Third, Click on spawns and click on player and double-click on ""Player {1}"".", "That will show all the player spawns in your map. Now, you have 2 choices, ", "you can move all of the player spawns to the same spot, so that you only have to move", "one or you can move all of them to different spots in the bsp viewer. Now, remember", "some maps have up to 200 player spawns, so you might wanna go with moving all of ", "them at one time. ", "", "*To move all of them at the same time, click on 1 of them, then click ""Edit"", Then ", "click on ""Move all spawns here"" and then click on ""Select all spawns"". Next, move", "all of them into the map.", "_______________________________________________________"})
        Me.ListBox2.Location = New System.Drawing.Point(13, 100)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(737, 433)
        Me.ListBox2.TabIndex = 5
        Me.ListBox2.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Items.AddRange(New Object() {"BIGGEST MP", "Gemini=2064384", "Waterworks=1888256", "Terminal=1798144", "____________________________________________", "MAPS FITTING UNDER GEMINI,WATERWORKS,TERMINAL", "scenarios\solo\03a_oldmombasa\earthcity_3b (Mombasa Bridge)", "scenarios\solo\05b_deltatowers\bsp_02_transition (Shade did this)", "scenarios\solo\05b_deltatowers\bsp_01_transition (underwater)", "scenarios\solo\06b_floodzone\sen_hq_bsp_5 WORKS", "scenarios\solo\07a_highcharity\gravemind (Catacomb)", "scenarios\solo\07b_forerunnership\high_10 (Induction)", "scenarios\solo\07b_forerunnership\high_9 (Covenant Asylum)", "scenarios\solo\07b_forerunnership\high_9_cinematic (Covenant Asylum)", "scenarios\solo\08b_deltacontrol\deltacontrolroom_bsp3 (Control Room)", "", "===============================================", "Thanks MapScout42!"})
        Me.ListBox3.Location = New System.Drawing.Point(13, 100)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(737, 433)
        Me.ListBox3.TabIndex = 6
        Me.ListBox3.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Items.AddRange(New Object() {"If you transfer anything like the machine palette and machine placement you will need ", "to transfer over the actual machine’s in the [mach] tag of your map. This goes for the ", "scenery palette, scenery placement, obstacle palette, obstacle placement, sound ", "scenery palette, sound scenery placement, light palette, light placement, decal palette, ", "and decal placement.", "", " I will do decal palette and decal placement because this usually causes the map to go ", "into black screen most of the time.", "", " First I select the decal placement.", "", "Then click ""Copy To Clipboard"".", "", "I then go to Gemini and since it doesn’t have the decal palette or placement you don’t ", "need to overwrite anything instead you will need to click ""Add to Selected Reflex/Chunk"".", "", " Choose the chunk for Gemini.", "", " And then click ""Add To Selected Reflex/Chunk"".", "", " Be sure to click ""Add Meta To Map"".", "", " Do the same for the Decal Palette.", "", " Now you need to transfer all the [deca] tag’s that are just for the map. Anything past ", "effects\decals\ripples\water_ripples you will need to add to your map.", "", " ", "", "For Elongation there are a 52 decals that I would need to add (I wish I knew that", "before because I wouldn’t have choose this map =P). You will need to select the decal", "and check off just Recrusive and Parsed.", "", " Then click save and save it somewhere like your desktop in a folder.", "", " Many people say that they the drag and drop feature doesn’t work for Entity but I can", "use it just fine. If you don’t feel like saving every single [deca] tag that you need you ", "can check off Recrusive and Parsed for both maps and the select the tag that you will ", "like then drag and drop it into Gemini.", "", " Once you have all of them injected into Gemini you will need to go to the [scnr] tag. ", "Now right click in the reflexives and choose Display > Indents.", "", "Now scroll down a little until you see something like this.", "", " Yes all the decal’s will be nulled out so you will need to switch everyone of them to the ", "correct decal  =0", "", " So go back to your map and go to the [scnr] tag do the exact same thing you just did", " to look at the decals. You will need to go back and forth and swap everyone of them ", "to the correct decal.", "", " If you plan to do this will other things like scenery, bloc, mach’s, sound scenery, and", "lights you will need to do this the same way. =(", "", " You will now see all the decals. Most of the human levels will contain a lot of decals like", " Zanzibar, Headlong, Turf, and Terminal.", "", " Now in Gemini un-check Parsed and Recrusive *Sounds if you did have it checked*.", " Choose the first nulled decal and right click on it then choose Swap.", "", " A box named Indent Swapper should pop up it looks like this", "", " Switch where it says <fx> to deca by clicking on the drop down arrow.", "", " And where it says ""Nulled Out"" switch it to the proper decal. (Mine would be ", "scenarios\decals\human\military\symbol_stair).", "", " If you have done them all then the map should load but if you for all of a sudden ", "freeze when walking that is because where you froze there was suppose to be scenery", " spawning there. This is very simple to fix just do the exact same thing that you did for", "decals except transfer over all of the tags in the [scen]. Then overwrite Gemini’s ", "scenery placement and palette with your map’s placement and palette.", "", " Now if you want ALL of the weapons to spawn on the map.", "", " Go to your maps [scnr] tag.", "", " Right click and choose ""Clone Chunk""", "", " Choose the Netgame Equipment reflexive.", "", " At the top right of the chunk cloner click on ""Copy  to Clipboard"".", "", " Go to Gemini’s [scnr] tag.", "", "Right click and choose ""Clone Chunk""", "", "Now choose the same reflexive that you copied to the clipboard.", "", "Now once you have your chosen reflexive selected click", """Overwrite Selected Chunk/Reflexive"".", "", " If you notice that some weapons don’t spawn on the map the way to fix this is by ", "checking of Parsed and Recrusive and then save a [itmc] tag that doesn’t spawn on ", "Gemini. Ex. Frag grenades don’t spawn on Gemini so you can then Build it into Gemini ", "so they will actually spawn. So just repeat the same thing that you did for saving the ", "water shad except you choose an itmc that doesn’t spawn on Gemini. ;)", " ", "Once you have injected all of the itmc that normally don’t spawn in Gemini you will need ", "to go to the [scnr] tag.", "", "Remember when all the decals were nulled out? Well if you find some for the weapon", "spawns you will need to do the exact same thing as decals. There isn’t as many so you ", "won’t need to worry. =)", "", " "})
        Me.ListBox4.Location = New System.Drawing.Point(12, 100)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(738, 433)
        Me.ListBox4.TabIndex = 7
        Me.ListBox4.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(457, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(274, 23)
        Me.Button6.TabIndex = 9
        Me.Button6.Text = "How To Make BSP's Weather In Only Certain Areas"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Items.AddRange(New Object() {"How to make it weather only In some areas", "By: -RiverSmith-", "", "Requirements", "-Entity 1.3.", "-A map with weather in it(You can find my tool in the utilities section to add weather)", "-A map file...", "-A .ent plugin posted at the bottom of this post. ", "Steps:", "1. Extract the given .ent file(posted below) into your Entity Directory and", " ""\Plugins\Halo 2\ent", "", "2. Open your map with weather in it. Navigate to the SBSP tag.", "", "3. Click Tools->Meta Editor(Located at the top right)", "", "4. Scroll down to the ""BSP Model 1"" Reflexive And you should see ""Weather Index""", "", "5. Each chunk here represents a part of the bsp. And for the weather Index...", "If it is -1.. That means it is ""nulled out"", or no weather is in that section of the BSP. ", "To make it weather in that section, set it to ""0"" (Because its the first chunk in the ", "weather pallete). To change chunks, Click the Combobox(Drop down) in the ", "BSP Model 1 Reflexive, and change the number. And do the same.", "", "6. Click the Save Button. Sign your map, and FTP.", "", "", "Credits:", "PluginMaker - For the .ent used in this tutorial.", "CoderTwo and PluginMaker, Morgan and the rest of Sample Crew - For Entity. "})
        Me.ListBox5.Location = New System.Drawing.Point(12, 100)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(719, 433)
        Me.ListBox5.TabIndex = 10
        Me.ListBox5.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(13, 71)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(217, 23)
        Me.Button7.TabIndex = 11
        Me.Button7.Text = "How To Put Water In A Map"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(236, 12)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(215, 23)
        Me.Button8.TabIndex = 12
        Me.Button8.Text = "Entity's Controls"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(457, 41)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(274, 23)
        Me.Button9.TabIndex = 13
        Me.Button9.Text = "How To Reset/Add A Sky After A BSP Conversion"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'ListBox6
        '
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Items.AddRange(New Object() {"Entitys Controls", "==================================", "W= Move Forward", "S = Move Backward", "A = Move Left", "D = Move Right", "Z = Move Down", "X = Move Up", "", "Left-Click = Select/ Deselect Items", "Right-Click + Move Mouse = Look Around", "", "Ctrl+Shift = Rotates Object", "Ctrl+Alt = Rotates Object", "Ctrl+ = Rotates Object", "", "Arrow Keys = Move selected object up, down, left, and right", "Pg Up = Move Object Up ", "Pg Dn = Move Object Down"})
        Me.ListBox6.Location = New System.Drawing.Point(13, 100)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(737, 433)
        Me.ListBox6.TabIndex = 14
        Me.ListBox6.Visible = False
        '
        'ListBox7
        '
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.Items.AddRange(New Object() {"This tutorial will show you how to have a sky on Gemini after a BSP conversion with ", "scenarios\solo\03a_oldmombasa\earthcity_3b, (the Metropolis bridge).", "", "Firstly, execute the BSP conversion itself (using Entity).", "", "Secondly, build a new sky, or use Gemin's sky. I'l be using ", "scenarios\skies\solo\earthcity\bridge_sky.", "", "Open your Gemini in Entity. Navigate to the [Scrn] tag, right click>idents.", "", "Find the [Sky] ident, (there should be two) Select the first. Right click>clone chunk.", "", "Find the same [Sky] reflexive in the chunk cloner. Input the number 5 in the clone box.", "And hit ""clone"".", "", "This is what you should see afterwards, hit ""add meta to map"".", "", "Navigate once more to the [Scrn] tag. Right click>idents. There now should be six ", "[Sky] chunks. Null all of them out except chunk number four, that is the one you will ", "see in-game. Swap the [Sky] chunk number four with the sky of your choice.", "", "That's it."})
        Me.ListBox7.Location = New System.Drawing.Point(13, 100)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(737, 433)
        Me.ListBox7.TabIndex = 15
        Me.ListBox7.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(457, 69)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(274, 23)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "Complete Yelo Tutorial (Taking Pix Of Your Mod)"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ListBox8
        '
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.Items.AddRange(New Object() {"This tutorial will explain how to use the new trainer Yelo by ToolWright1.", "", "", "Here are the things you will need to download", "Yelo: Halo 2 (Xbox)", "Xored Trainer Laucher v2.2", "UberScreenShot Tool", "Deswizzler for Mac computers", "", "Helpful tutorial", "How to use UST by GuideWriter7", "", "After you have downloaded the required stuff you need it is time for the tutorial.", "", "Ftp to your xbox and find the config_v1.5.inc and transfer it to /E/TDATA/4d530064/.", "", "Then go to your app folder and create a new folder named Xored 2.2.", "", "Now take the stuff that you got from the Xored_Mini_Laucher.rar.", "", "Then transfer it to the Xored 2.2 folder and it should end up like this.", "", "Now that you finally have Xored Trainer Laucher on your xbox you can finally use it ", "but some people may have a problem when trying to select where it says Halo 2 and ", "the screen will just flash.", "", "What you have to do is edit the xored.ini file.", "", "So open up the .ini file and find where it says Trainer Path and #Trainers_Path.", "", "Code:", "# 1 trainer path only", "Trainers_Path = ""C:\Trainers""", "#Trainers_Path = ""C:\Trainers""", "", "and switch it with", "", "Code:", "# 1 trainer path only", "Trainers_Path = ""E:\Apps\Xored 2.2\Trainers""", "#Trainers_Path = ""E:\Apps\Xored 2.2\Trainers""", "", "Now you should be able to use the trainer and if you don't know how to use it today is", "your lucky day.", "", "Go to your modded dashboard then Application/Apps you will see Xored Trainer Laucher", "hit A and a new screen will pop up then it should say Halo 2 after the start up. Hit A on", "where it says Halo 2 and a selection of what there is in the trainer will pop up choose ", "whatever you want but make sure you have ENABLED YES.", "", "Here are all the controls for the trainer.", "", "Yelo: Halo 2 (Xbox)", "==================================", "dpad-up = increase cam speed", "dpad-down = decrease cam speed", "dpad-left = decrease look speed", "dpad-right = increase look speed", "", "lthumb+rthumb = toggle timefreeze", "lthumb+dpad-up = increase vertical look shift", "lthumb+dpad-down = decrease vertical look shift", "lthumb+dpad-left = increase horizontal look shift", "lthumb+dpad-right = decrease horizontal look shift", "lthumb+A =", "lthumb+B =", "lthumb+X =", "lthumb+Y =", "lthumb+black = disable cinematic mode", "lthumb+white = enable cinematic mode", "lthumb+start =", "lthumb+back = stillcam", "", "rthumb+dpad-up = decrease camera depth (move forward)", "rthumb+dpad-down = increase camera depth (move back)", "rthumb+dpad-left = increase fov (zoom out)", "rthumb+dpad-right = decrease fov (zoom in)", "rthumb+A = save camera state (shifts, fov, and depth)", "rthumb+B = load camera state (shifts, fov, and depth)", "rthumb+X = save gamestate", "rthumb+Y = load gamestate", "rthumb+black =", "rthumb+white =", "rthumb+start =", "rthumb+back = cutscene cam", "", "back+start =", "back+dpad-up = first person perspective", "back+dpad-down = third person perspective", "back+dpad-left = chasecam perspective", "back+dpad-right = devcam perspective", "", "start+dpad-up =", "start+dpad-down =", "start+dpad-left =", "start+dpad-right =", "", "black+dpad-up = increase z cam shift", "black+dpad-down = decrease z cam shift", "black+dpad-left = decrease y cam shift", "black+dpad-right = increase y cam shift", "black+back =", "black+start =", "", "white+dpad-up =", "white+dpad-down = auto hires grabber", "white+dpad-left = vidcap", "white+dpad-right = 360 degree shot", "white+back = screenshot", "white+start =", "", "", "while in devcam...", "rtrigger = move up along z axis", "ltrigger = move down along z axis", "", "A+dpad-up = letterbox toggle", "A+dpad-down = wireframe", "A+dpad-left = hud toggle", "A+dpad-right = ai toggle", "A+back =", "A+start =", "A+black = decrease ambient light brightness", "A+white = increase ambient light brightness", "", "B+dpad-up = teleport to current camera coordinates", "B+dpad-down =", "B+dpad-left = decrease gamespeed", "B+dpad-right = increase gamespeed", "B+back =", "B+start =", "B+black =", "B+white =", "", "X+dpad-up = secondary light vertical increase", "X+dpad-down = secondary light vertical decrease", "X+dpad-left = secondary light horizontal decrease", "X+dpad-right = secondary light horizontal increase", "X+back =", "X+start =", "X+black = decrease secondary light brightness", "X+white = increase secondary light brightness", "", "Y+dpad-up = primary light vertical increase", "Y+dpad-down = primary light vertical decrease", "Y+dpad-left = primary light horizontal decrease", "Y+dpad-right = primary light horizontal increase", "Y+back =", "Y+start =", "Y+black = decrease primary light brightness", "Y+white = increase primary light brightness"})
        Me.ListBox8.Location = New System.Drawing.Point(13, 100)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(737, 433)
        Me.ListBox8.TabIndex = 17
        Me.ListBox8.Visible = False
        '
        'ListBox9
        '
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.Items.AddRange(New Object() {"What you will need", "Zanzibar.map", "Gemini.map", "A map that you would like to add water to.", "-RiverSmith-‘s Water Tool [Link: http://files.halomods.com/viewtopic.php?t=60785]", "================================================", "", "First open up Zanzibar in Entity.", "", "Go to the [shad] tag. Locate the shad water_static. ", "", "Now in at the right of Entity there is three checkboxes check off Recrusive and Parsed. ", "", "Then click Save and save it somewhere on your computer I am going to save it on my ", "desktop in a folder named Water. ", "", "A folder browser will pop up and just save it somewhere like your desktop ", "", "When you are done saving it you will get a message box saying ""Done"". ", "", "Now open up the map that you will like to add water to. I am going to use Elongation ", "because I don’t recall ever adding water to it. Open Gemini as well. ", "", "Once you have them both open go to the [sbsp] tag of your map.", "", "Just like you extracted the [shad] for the water do the same for the [sbsp]. ", "*Optional* You can also check off the sounds checkbox as well *Optional*", "", " Now Save it somewhere on your computer by clicking save. ", "", "The folder browser will pop up again save it somewhere like your desktop. ", "", "It will take a few seconds to save it but then the message box will pop up saying ""Done"" ", "", "You now have everything you need extracted but DON’T close your map. ", "", "Open up the Water Tool program. ", "", "Now click on the box with the …’s ", "", "Locate the .sbsp file by going to the file you saved it in then scenarios > multi > your ", "map’s name > your map’s .sbsp file", "> >  >  >", "Now you have it open and you can edit the water level to what ever you want. I am ", "just going to put 1 and see what I end up with. =P ", "", "Now click on the box that says ""Add water to this .sbsp file!"" ", "", "You will get a message box saying ""Done""", "", "Now you are done adding the water  to the .sbsp with a click off a button", "*Thank RiverSmith* =D", "", "Minimize your map so you can see Gemini. ", "", "Now you need to inject the [shad] for the water_static FIRST. So check off Recursive ", "and Parsed again.", "", "Instead of clicking Save click Build ", "", "Now you need to locate the folder or place where you saved the water shad. Then ", "open it and choose the .info file. ", "", "Once again after you have successfully injected it the message box will pop up saying .", """Done"".", "", "Now you need to inject the [sbsp] for your map. So check off Recrusive and Parsed. ", "", "If you checked off Sounds with Recrusive and Parsed when extracting the [sbsp] then ", "check it off too. ", "", "Now click Build. ", "", "Locate the folder that you saved the [sbsp] in and open up the .info file. ", "", "Now the message box will pop up after successfully injecting the sbsp saying ""Done""."})
        Me.ListBox9.Location = New System.Drawing.Point(12, 100)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(738, 433)
        Me.ListBox9.TabIndex = 18
        Me.ListBox9.Visible = False
        '
        'extras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(762, 546)
        Me.Controls.Add(Me.ListBox9)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.ListBox8)
        Me.Controls.Add(Me.ListBox7)
        Me.Controls.Add(Me.ListBox6)
        Me.Controls.Add(Me.ListBox5)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "extras"
        Me.Text = "Extras"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
End Class
