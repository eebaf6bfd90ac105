Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_DOSBox_ConfigsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_DOSBox_ConfigsRow)
        
        Private columnid_DOSBox_Configs As Global.System.Data.DataColumn
        
        Private columnid_Rombase_DOSBox_Configs As Global.System.Data.DataColumn
        
        Private columnisTemplate As Global.System.Data.DataColumn
        
        Private columnDisplayname As Global.System.Data.DataColumn
        
        Private _columnsdl_fullscreen As Global.System.Data.DataColumn
        
        Private _columnsdl_fulldouble As Global.System.Data.DataColumn
        
        Private _columnsdl_fullresolution As Global.System.Data.DataColumn
        
        Private _columnsdl_windowresolution As Global.System.Data.DataColumn
        
        Private _columnsdl_output As Global.System.Data.DataColumn
        
        Private _columnsdl_autolock As Global.System.Data.DataColumn
        
        Private _columnsdl_sensitivity As Global.System.Data.DataColumn
        
        Private _columnsdl_waitonerror As Global.System.Data.DataColumn
        
        Private _columnsdl_priority_1 As Global.System.Data.DataColumn
        
        Private _columnsdl_priority_2 As Global.System.Data.DataColumn
        
        Private _columnsdl_mapperfile As Global.System.Data.DataColumn
        
        Private _columnsdl_usescancodes As Global.System.Data.DataColumn
        
        Private _columndosbox_language As Global.System.Data.DataColumn
        
        Private _columndosbox_machine As Global.System.Data.DataColumn
        
        Private _columndosbox_memsize As Global.System.Data.DataColumn
        
        Private _columnrender_frameskip As Global.System.Data.DataColumn
        
        Private _columnrender_aspect As Global.System.Data.DataColumn
        
        Private _columnrender_scaler As Global.System.Data.DataColumn
        
        Private _columnrender_scaler_forced As Global.System.Data.DataColumn
        
        Private _columncpu_core As Global.System.Data.DataColumn
        
        Private _columncpu_cputype As Global.System.Data.DataColumn
        
        Private _columncpu_cycles As Global.System.Data.DataColumn
        
        Private _columncpu_cycleup As Global.System.Data.DataColumn
        
        Private _columncpu_cycledown As Global.System.Data.DataColumn
        
        Private _columnmixer_nosound As Global.System.Data.DataColumn
        
        Private _columnmixer_rate As Global.System.Data.DataColumn
        
        Private _columnmixer_blocksize As Global.System.Data.DataColumn
        
        Private _columnmixer_prebuffer As Global.System.Data.DataColumn
        
        Private _columnmidi_mpu401 As Global.System.Data.DataColumn
        
        Private _columnmidi_mididevice As Global.System.Data.DataColumn
        
        Private _columnmidi_midiconfig As Global.System.Data.DataColumn
        
        Private _columnsblaster_sbtype As Global.System.Data.DataColumn
        
        Private _columnsblaster_sbbase As Global.System.Data.DataColumn
        
        Private _columnsblaster_irq As Global.System.Data.DataColumn
        
        Private _columnsblaster_dma As Global.System.Data.DataColumn
        
        Private _columnsblaster_hdma As Global.System.Data.DataColumn
        
        Private _columnsblaster_sbmixer As Global.System.Data.DataColumn
        
        Private _columnsblaster_oplmode As Global.System.Data.DataColumn
        
        Private _columnsblaster_oplemu As Global.System.Data.DataColumn
        
        Private _columnsblaster_oplrate As Global.System.Data.DataColumn
        
        Private _columngus_gus As Global.System.Data.DataColumn
        
        Private _columngus_gusrate As Global.System.Data.DataColumn
        
        Private _columngus_gusbase As Global.System.Data.DataColumn
        
        Private _columngus_gusirq As Global.System.Data.DataColumn
        
        Private _columngus_gusdma As Global.System.Data.DataColumn
        
        Private _columngus_ultradir As Global.System.Data.DataColumn
        
        Private _columnspeaker_pcspeaker As Global.System.Data.DataColumn
        
        Private _columnspeaker_pcrate As Global.System.Data.DataColumn
        
        Private _columnspeaker_tandy As Global.System.Data.DataColumn
        
        Private _columnspeaker_tandyrate As Global.System.Data.DataColumn
        
        Private _columnspeaker_disney As Global.System.Data.DataColumn
        
        Private _columnjoystick_joysticktype As Global.System.Data.DataColumn
        
        Private _columnjoystick_timed As Global.System.Data.DataColumn
        
        Private _columnjoystick_autofire As Global.System.Data.DataColumn
        
        Private _columnjoystick_swap34 As Global.System.Data.DataColumn
        
        Private _columnjoystick_buttonwrap As Global.System.Data.DataColumn
        
        Private _columnserial_serial1 As Global.System.Data.DataColumn
        
        Private _columnserial_serial2 As Global.System.Data.DataColumn
        
        Private _columnserial_serial3 As Global.System.Data.DataColumn
        
        Private _columnserial_serial4 As Global.System.Data.DataColumn
        
        Private _columndos_xms As Global.System.Data.DataColumn
        
        Private _columndos_ems As Global.System.Data.DataColumn
        
        Private _columndos_umb As Global.System.Data.DataColumn
        
        Private _columndos_keyboardlayout As Global.System.Data.DataColumn
        
        Private _columnipx_ipx As Global.System.Data.DataColumn
        
        Private _columnautoexec_before As Global.System.Data.DataColumn
        
        Private _columnautoexec_after As Global.System.Data.DataColumn
        
        Private _columnml_autoclose As Global.System.Data.DataColumn
        
        Private _columnml_showconsole As Global.System.Data.DataColumn
        
        Private _columnml_customsettings As Global.System.Data.DataColumn
        
        Private _columnml_useloadfix As Global.System.Data.DataColumn
        
        Private _columnml_loadfix As Global.System.Data.DataColumn
        
        Private _columnml_volume_master_left As Global.System.Data.DataColumn
        
        Private _columnml_volume_master_right As Global.System.Data.DataColumn
        
        Private _columnml_volume_spkr_left As Global.System.Data.DataColumn
        
        Private _columnml_volume_spkr_right As Global.System.Data.DataColumn
        
        Private _columnml_volume_sb_left As Global.System.Data.DataColumn
        
        Private _columnml_volume_sb_right As Global.System.Data.DataColumn
        
        Private _columnml_volume_disney_left As Global.System.Data.DataColumn
        
        Private _columnml_volume_disney_right As Global.System.Data.DataColumn
        
        Private _columnml_volume_gus_left As Global.System.Data.DataColumn
        
        Private _columnml_volume_gus_right As Global.System.Data.DataColumn
        
        Private _columnml_volume_fm_left As Global.System.Data.DataColumn
        
        Private _columnml_volume_fm_right As Global.System.Data.DataColumn
        
        Private _columnml_volume_cdaudio_left As Global.System.Data.DataColumn
        
        Private _columnml_volume_cdaudio_right As Global.System.Data.DataColumn
        
        Private columnp_sdl_pixelshader As Global.System.Data.DataColumn
        
        Private columnp_sdl_pixelshader_forced As Global.System.Data.DataColumn
        
        Private columnp_sdl_output As Global.System.Data.DataColumn
        
        Private _columnp_sdl_surfacenp_sharpness As Global.System.Data.DataColumn
        
        Private _columnp_sdl_surface_collapse_dbl As Global.System.Data.DataColumn
        
        Private columnp_dosbox_vmemsize As Global.System.Data.DataColumn
        
        Private columnp_dosbox_memsizekb As Global.System.Data.DataColumn
        
        Private columnp_dosbox_forcerate As Global.System.Data.DataColumn
        
        Private columnp_dosbox_pit_hack As Global.System.Data.DataColumn
        
        Private columnp_render_scaler As Global.System.Data.DataColumn
        
        Private columnp_render_autofit As Global.System.Data.DataColumn
        
        Private columnp_vsync_vsyncmode As Global.System.Data.DataColumn
        
        Private columnp_vsync_vsyncrate As Global.System.Data.DataColumn
        
        Private columnp_cpu_cputype As Global.System.Data.DataColumn
        
        Private columnp_keyboard_aux As Global.System.Data.DataColumn
        
        Private columnp_keyboard_auxdevice As Global.System.Data.DataColumn
        
        Private columnp_voodoo As Global.System.Data.DataColumn
        
        Private columnp_voodoo_voodoomem As Global.System.Data.DataColumn
        
        Private columnp_mixer_swapstereo As Global.System.Data.DataColumn
        
        Private columnp_midi_mididevice As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_reverse_stereo As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_verbose As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_thread As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_dac As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_reverb_mode As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_reverb_time As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_reverb_level As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_partials As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_romdir As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_chunk As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_prebuffer As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_analog As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_rate As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_src_quality As Global.System.Data.DataColumn
        
        Private columnp_midi_mt32_niceampramp As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_soundfont As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_samplerate As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_gain As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_polyphony As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_cores As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_periods As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_periodsize As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_reverb As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_chorus As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_reverb_roomsize As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_reverb_damping As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_reverb_width As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_reverb_level As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_chorus_number As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_chorus_level As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_chorus_speed As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_chorus_depth As Global.System.Data.DataColumn
        
        Private columnp_midi_fluid_chorus_type As Global.System.Data.DataColumn
        
        Private columnp_sblaster_oplmode As Global.System.Data.DataColumn
        
        Private columnp_sblaster_hardwarebase As Global.System.Data.DataColumn
        
        Private columnp_sblaster_oplemu As Global.System.Data.DataColumn
        
        Private columnp_sblaster_goldplay As Global.System.Data.DataColumn
        
        Private columnp_innova_innova As Global.System.Data.DataColumn
        
        Private columnp_innova_samplerate As Global.System.Data.DataColumn
        
        Private columnp_innova_sidbase As Global.System.Data.DataColumn
        
        Private columnp_innova_quality As Global.System.Data.DataColumn
        
        Private columnp_speaker_ps1audio As Global.System.Data.DataColumn
        
        Private columnp_speaker_ps1audiorate As Global.System.Data.DataColumn
        
        Private columnp_printer_printer As Global.System.Data.DataColumn
        
        Private columnp_printer_dpi As Global.System.Data.DataColumn
        
        Private columnp_printer_width As Global.System.Data.DataColumn
        
        Private columnp_printer_height As Global.System.Data.DataColumn
        
        Private columnp_printer_printoutput As Global.System.Data.DataColumn
        
        Private columnp_printer_multipage As Global.System.Data.DataColumn
        
        Private columnp_printer_docpath As Global.System.Data.DataColumn
        
        Private columnp_printer_timeout As Global.System.Data.DataColumn
        
        Private columnp_parallel_parallel1 As Global.System.Data.DataColumn
        
        Private columnp_parallel_parallel2 As Global.System.Data.DataColumn
        
        Private columnp_parallel_parallel3 As Global.System.Data.DataColumn
        
        Private columnp_parallel_dongle As Global.System.Data.DataColumn
        
        Private columnp_glide_glide As Global.System.Data.DataColumn
        
        Private columnp_glide_lfb As Global.System.Data.DataColumn
        
        Private columnp_glide_splash As Global.System.Data.DataColumn
        
        Private columnp_ne2000_ne2000 As Global.System.Data.DataColumn
        
        Private columnp_ne2000_nicbase As Global.System.Data.DataColumn
        
        Private columnp_ne2000_nicirq As Global.System.Data.DataColumn
        
        Private columnp_ne2000_macaddr As Global.System.Data.DataColumn
        
        Private columnp_ne2000_realnic As Global.System.Data.DataColumn
        
        Private columnp_ide1_enable As Global.System.Data.DataColumn
        
        Private columnp_ide1_int13fakeio As Global.System.Data.DataColumn
        
        Private columnp_ide1_int13fakev86io As Global.System.Data.DataColumn
        
        Private columnp_ide2_enable As Global.System.Data.DataColumn
        
        Private columnp_ide2_int13fakeio As Global.System.Data.DataColumn
        
        Private columnp_ide2_int13fakev86io As Global.System.Data.DataColumn
        
        Private columnp_ide3_enable As Global.System.Data.DataColumn
        
        Private columnp_ide3_int13fakeio As Global.System.Data.DataColumn
        
        Private columnp_ide3_int13fakev86io As Global.System.Data.DataColumn
        
        Private columnp_ide4_enable As Global.System.Data.DataColumn
        
        Private columnp_ide4_int13fakeio As Global.System.Data.DataColumn
        
        Private columnp_ide4_int13fakev86io As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_DOSBox_ConfigsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_DOSBox_Configs = MyBase.Columns("id_DOSBox_Configs")
            Me.columnid_Rombase_DOSBox_Configs = MyBase.Columns("id_Rombase_DOSBox_Configs")
            Me.columnisTemplate = MyBase.Columns("isTemplate")
            Me.columnDisplayname = MyBase.Columns("Displayname")
            Me._columnsdl_fullscreen = MyBase.Columns("sdl-fullscreen")
            Me._columnsdl_fulldouble = MyBase.Columns("sdl-fulldouble")
            Me._columnsdl_fullresolution = MyBase.Columns("sdl-fullresolution")
            Me._columnsdl_windowresolution = MyBase.Columns("sdl-windowresolution")
            Me._columnsdl_output = MyBase.Columns("sdl-output")
            Me._columnsdl_autolock = MyBase.Columns("sdl-autolock")
            Me._columnsdl_sensitivity = MyBase.Columns("sdl-sensitivity")
            Me._columnsdl_waitonerror = MyBase.Columns("sdl-waitonerror")
            Me._columnsdl_priority_1 = MyBase.Columns("sdl-priority_1")
            Me._columnsdl_priority_2 = MyBase.Columns("sdl-priority_2")
            Me._columnsdl_mapperfile = MyBase.Columns("sdl-mapperfile")
            Me._columnsdl_usescancodes = MyBase.Columns("sdl-usescancodes")
            Me._columndosbox_language = MyBase.Columns("dosbox-language")
            Me._columndosbox_machine = MyBase.Columns("dosbox-machine")
            Me._columndosbox_memsize = MyBase.Columns("dosbox-memsize")
            Me._columnrender_frameskip = MyBase.Columns("render-frameskip")
            Me._columnrender_aspect = MyBase.Columns("render-aspect")
            Me._columnrender_scaler = MyBase.Columns("render-scaler")
            Me._columnrender_scaler_forced = MyBase.Columns("render-scaler_forced")
            Me._columncpu_core = MyBase.Columns("cpu-core")
            Me._columncpu_cputype = MyBase.Columns("cpu-cputype")
            Me._columncpu_cycles = MyBase.Columns("cpu-cycles")
            Me._columncpu_cycleup = MyBase.Columns("cpu-cycleup")
            Me._columncpu_cycledown = MyBase.Columns("cpu-cycledown")
            Me._columnmixer_nosound = MyBase.Columns("mixer-nosound")
            Me._columnmixer_rate = MyBase.Columns("mixer-rate")
            Me._columnmixer_blocksize = MyBase.Columns("mixer-blocksize")
            Me._columnmixer_prebuffer = MyBase.Columns("mixer-prebuffer")
            Me._columnmidi_mpu401 = MyBase.Columns("midi-mpu401")
            Me._columnmidi_mididevice = MyBase.Columns("midi-mididevice")
            Me._columnmidi_midiconfig = MyBase.Columns("midi-midiconfig")
            Me._columnsblaster_sbtype = MyBase.Columns("sblaster-sbtype")
            Me._columnsblaster_sbbase = MyBase.Columns("sblaster-sbbase")
            Me._columnsblaster_irq = MyBase.Columns("sblaster-irq")
            Me._columnsblaster_dma = MyBase.Columns("sblaster-dma")
            Me._columnsblaster_hdma = MyBase.Columns("sblaster-hdma")
            Me._columnsblaster_sbmixer = MyBase.Columns("sblaster-sbmixer")
            Me._columnsblaster_oplmode = MyBase.Columns("sblaster-oplmode")
            Me._columnsblaster_oplemu = MyBase.Columns("sblaster-oplemu")
            Me._columnsblaster_oplrate = MyBase.Columns("sblaster-oplrate")
            Me._columngus_gus = MyBase.Columns("gus-gus")
            Me._columngus_gusrate = MyBase.Columns("gus-gusrate")
            Me._columngus_gusbase = MyBase.Columns("gus-gusbase")
            Me._columngus_gusirq = MyBase.Columns("gus-gusirq")
            Me._columngus_gusdma = MyBase.Columns("gus-gusdma")
            Me._columngus_ultradir = MyBase.Columns("gus-ultradir")
            Me._columnspeaker_pcspeaker = MyBase.Columns("speaker-pcspeaker")
            Me._columnspeaker_pcrate = MyBase.Columns("speaker-pcrate")
            Me._columnspeaker_tandy = MyBase.Columns("speaker-tandy")
            Me._columnspeaker_tandyrate = MyBase.Columns("speaker-tandyrate")
            Me._columnspeaker_disney = MyBase.Columns("speaker-disney")
            Me._columnjoystick_joysticktype = MyBase.Columns("joystick-joysticktype")
            Me._columnjoystick_timed = MyBase.Columns("joystick-timed")
            Me._columnjoystick_autofire = MyBase.Columns("joystick-autofire")
            Me._columnjoystick_swap34 = MyBase.Columns("joystick-swap34")
            Me._columnjoystick_buttonwrap = MyBase.Columns("joystick-buttonwrap")
            Me._columnserial_serial1 = MyBase.Columns("serial-serial1")
            Me._columnserial_serial2 = MyBase.Columns("serial-serial2")
            Me._columnserial_serial3 = MyBase.Columns("serial-serial3")
            Me._columnserial_serial4 = MyBase.Columns("serial-serial4")
            Me._columndos_xms = MyBase.Columns("dos-xms")
            Me._columndos_ems = MyBase.Columns("dos-ems")
            Me._columndos_umb = MyBase.Columns("dos-umb")
            Me._columndos_keyboardlayout = MyBase.Columns("dos-keyboardlayout")
            Me._columnipx_ipx = MyBase.Columns("ipx-ipx")
            Me._columnautoexec_before = MyBase.Columns("autoexec-before")
            Me._columnautoexec_after = MyBase.Columns("autoexec-after")
            Me._columnml_autoclose = MyBase.Columns("ml-autoclose")
            Me._columnml_showconsole = MyBase.Columns("ml-showconsole")
            Me._columnml_customsettings = MyBase.Columns("ml-customsettings")
            Me._columnml_useloadfix = MyBase.Columns("ml-useloadfix")
            Me._columnml_loadfix = MyBase.Columns("ml-loadfix")
            Me._columnml_volume_master_left = MyBase.Columns("ml-volume_master_left")
            Me._columnml_volume_master_right = MyBase.Columns("ml-volume_master_right")
            Me._columnml_volume_spkr_left = MyBase.Columns("ml-volume_spkr_left")
            Me._columnml_volume_spkr_right = MyBase.Columns("ml-volume_spkr_right")
            Me._columnml_volume_sb_left = MyBase.Columns("ml-volume_sb_left")
            Me._columnml_volume_sb_right = MyBase.Columns("ml-volume_sb_right")
            Me._columnml_volume_disney_left = MyBase.Columns("ml-volume_disney_left")
            Me._columnml_volume_disney_right = MyBase.Columns("ml-volume_disney_right")
            Me._columnml_volume_gus_left = MyBase.Columns("ml-volume_gus_left")
            Me._columnml_volume_gus_right = MyBase.Columns("ml-volume_gus_right")
            Me._columnml_volume_fm_left = MyBase.Columns("ml-volume_fm_left")
            Me._columnml_volume_fm_right = MyBase.Columns("ml-volume_fm_right")
            Me._columnml_volume_cdaudio_left = MyBase.Columns("ml-volume_cdaudio_left")
            Me._columnml_volume_cdaudio_right = MyBase.Columns("ml-volume_cdaudio_right")
            Me.columnp_sdl_pixelshader = MyBase.Columns("p_sdl_pixelshader")
            Me.columnp_sdl_pixelshader_forced = MyBase.Columns("p_sdl_pixelshader_forced")
            Me.columnp_sdl_output = MyBase.Columns("p_sdl_output")
            Me._columnp_sdl_surfacenp_sharpness = MyBase.Columns("p_sdl_surfacenp-sharpness")
            Me._columnp_sdl_surface_collapse_dbl = MyBase.Columns("p_sdl_surface-collapse-dbl")
            Me.columnp_dosbox_vmemsize = MyBase.Columns("p_dosbox_vmemsize")
            Me.columnp_dosbox_memsizekb = MyBase.Columns("p_dosbox_memsizekb")
            Me.columnp_dosbox_forcerate = MyBase.Columns("p_dosbox_forcerate")
            Me.columnp_dosbox_pit_hack = MyBase.Columns("p_dosbox_pit_hack")
            Me.columnp_render_scaler = MyBase.Columns("p_render_scaler")
            Me.columnp_render_autofit = MyBase.Columns("p_render_autofit")
            Me.columnp_vsync_vsyncmode = MyBase.Columns("p_vsync_vsyncmode")
            Me.columnp_vsync_vsyncrate = MyBase.Columns("p_vsync_vsyncrate")
            Me.columnp_cpu_cputype = MyBase.Columns("p_cpu_cputype")
            Me.columnp_keyboard_aux = MyBase.Columns("p_keyboard_aux")
            Me.columnp_keyboard_auxdevice = MyBase.Columns("p_keyboard_auxdevice")
            Me.columnp_voodoo = MyBase.Columns("p_voodoo")
            Me.columnp_voodoo_voodoomem = MyBase.Columns("p_voodoo_voodoomem")
            Me.columnp_mixer_swapstereo = MyBase.Columns("p_mixer_swapstereo")
            Me.columnp_midi_mididevice = MyBase.Columns("p_midi_mididevice")
            Me.columnp_midi_mt32_reverse_stereo = MyBase.Columns("p_midi_mt32_reverse_stereo")
            Me.columnp_midi_mt32_verbose = MyBase.Columns("p_midi_mt32_verbose")
            Me.columnp_midi_mt32_thread = MyBase.Columns("p_midi_mt32_thread")
            Me.columnp_midi_mt32_dac = MyBase.Columns("p_midi_mt32_dac")
            Me.columnp_midi_mt32_reverb_mode = MyBase.Columns("p_midi_mt32_reverb_mode")
            Me.columnp_midi_mt32_reverb_time = MyBase.Columns("p_midi_mt32_reverb_time")
            Me.columnp_midi_mt32_reverb_level = MyBase.Columns("p_midi_mt32_reverb_level")
            Me.columnp_midi_mt32_partials = MyBase.Columns("p_midi_mt32_partials")
            Me.columnp_midi_mt32_romdir = MyBase.Columns("p_midi_mt32_romdir")
            Me.columnp_midi_mt32_chunk = MyBase.Columns("p_midi_mt32_chunk")
            Me.columnp_midi_mt32_prebuffer = MyBase.Columns("p_midi_mt32_prebuffer")
            Me.columnp_midi_mt32_analog = MyBase.Columns("p_midi_mt32_analog")
            Me.columnp_midi_mt32_rate = MyBase.Columns("p_midi_mt32_rate")
            Me.columnp_midi_mt32_src_quality = MyBase.Columns("p_midi_mt32_src_quality")
            Me.columnp_midi_mt32_niceampramp = MyBase.Columns("p_midi_mt32_niceampramp")
            Me.columnp_midi_fluid_soundfont = MyBase.Columns("p_midi_fluid_soundfont")
            Me.columnp_midi_fluid_samplerate = MyBase.Columns("p_midi_fluid_samplerate")
            Me.columnp_midi_fluid_gain = MyBase.Columns("p_midi_fluid_gain")
            Me.columnp_midi_fluid_polyphony = MyBase.Columns("p_midi_fluid_polyphony")
            Me.columnp_midi_fluid_cores = MyBase.Columns("p_midi_fluid_cores")
            Me.columnp_midi_fluid_periods = MyBase.Columns("p_midi_fluid_periods")
            Me.columnp_midi_fluid_periodsize = MyBase.Columns("p_midi_fluid_periodsize")
            Me.columnp_midi_fluid_reverb = MyBase.Columns("p_midi_fluid_reverb")
            Me.columnp_midi_fluid_chorus = MyBase.Columns("p_midi_fluid_chorus")
            Me.columnp_midi_fluid_reverb_roomsize = MyBase.Columns("p_midi_fluid_reverb_roomsize")
            Me.columnp_midi_fluid_reverb_damping = MyBase.Columns("p_midi_fluid_reverb_damping")
            Me.columnp_midi_fluid_reverb_width = MyBase.Columns("p_midi_fluid_reverb_width")
            Me.columnp_midi_fluid_reverb_level = MyBase.Columns("p_midi_fluid_reverb_level")
            Me.columnp_midi_fluid_chorus_number = MyBase.Columns("p_midi_fluid_chorus_number")
            Me.columnp_midi_fluid_chorus_level = MyBase.Columns("p_midi_fluid_chorus_level")
            Me.columnp_midi_fluid_chorus_speed = MyBase.Columns("p_midi_fluid_chorus_speed")
            Me.columnp_midi_fluid_chorus_depth = MyBase.Columns("p_midi_fluid_chorus_depth")
            Me.columnp_midi_fluid_chorus_type = MyBase.Columns("p_midi_fluid_chorus_type")
            Me.columnp_sblaster_oplmode = MyBase.Columns("p_sblaster_oplmode")
            Me.columnp_sblaster_hardwarebase = MyBase.Columns("p_sblaster_hardwarebase")
            Me.columnp_sblaster_oplemu = MyBase.Columns("p_sblaster_oplemu")
            Me.columnp_sblaster_goldplay = MyBase.Columns("p_sblaster_goldplay")
            Me.columnp_innova_innova = MyBase.Columns("p_innova_innova")
            Me.columnp_innova_samplerate = MyBase.Columns("p_innova_samplerate")
            Me.columnp_innova_sidbase = MyBase.Columns("p_innova_sidbase")
            Me.columnp_innova_quality = MyBase.Columns("p_innova_quality")
            Me.columnp_speaker_ps1audio = MyBase.Columns("p_speaker_ps1audio")
            Me.columnp_speaker_ps1audiorate = MyBase.Columns("p_speaker_ps1audiorate")
            Me.columnp_printer_printer = MyBase.Columns("p_printer_printer")
            Me.columnp_printer_dpi = MyBase.Columns("p_printer_dpi")
            Me.columnp_printer_width = MyBase.Columns("p_printer_width")
            Me.columnp_printer_height = MyBase.Columns("p_printer_height")
            Me.columnp_printer_printoutput = MyBase.Columns("p_printer_printoutput")
            Me.columnp_printer_multipage = MyBase.Columns("p_printer_multipage")
            Me.columnp_printer_docpath = MyBase.Columns("p_printer_docpath")
            Me.columnp_printer_timeout = MyBase.Columns("p_printer_timeout")
            Me.columnp_parallel_parallel1 = MyBase.Columns("p_parallel_parallel1")
            Me.columnp_parallel_parallel2 = MyBase.Columns("p_parallel_parallel2")
            Me.columnp_parallel_parallel3 = MyBase.Columns("p_parallel_parallel3")
            Me.columnp_parallel_dongle = MyBase.Columns("p_parallel_dongle")
            Me.columnp_glide_glide = MyBase.Columns("p_glide_glide")
            Me.columnp_glide_lfb = MyBase.Columns("p_glide_lfb")
            Me.columnp_glide_splash = MyBase.Columns("p_glide_splash")
            Me.columnp_ne2000_ne2000 = MyBase.Columns("p_ne2000_ne2000")
            Me.columnp_ne2000_nicbase = MyBase.Columns("p_ne2000_nicbase")
            Me.columnp_ne2000_nicirq = MyBase.Columns("p_ne2000_nicirq")
            Me.columnp_ne2000_macaddr = MyBase.Columns("p_ne2000_macaddr")
            Me.columnp_ne2000_realnic = MyBase.Columns("p_ne2000_realnic")
            Me.columnp_ide1_enable = MyBase.Columns("p_ide1_enable")
            Me.columnp_ide1_int13fakeio = MyBase.Columns("p_ide1_int13fakeio")
            Me.columnp_ide1_int13fakev86io = MyBase.Columns("p_ide1_int13fakev86io")
            Me.columnp_ide2_enable = MyBase.Columns("p_ide2_enable")
            Me.columnp_ide2_int13fakeio = MyBase.Columns("p_ide2_int13fakeio")
            Me.columnp_ide2_int13fakev86io = MyBase.Columns("p_ide2_int13fakev86io")
            Me.columnp_ide3_enable = MyBase.Columns("p_ide3_enable")
            Me.columnp_ide3_int13fakeio = MyBase.Columns("p_ide3_int13fakeio")
            Me.columnp_ide3_int13fakev86io = MyBase.Columns("p_ide3_int13fakev86io")
            Me.columnp_ide4_enable = MyBase.Columns("p_ide4_enable")
            Me.columnp_ide4_int13fakeio = MyBase.Columns("p_ide4_int13fakeio")
            Me.columnp_ide4_int13fakev86io = MyBase.Columns("p_ide4_int13fakev86io")
        End Sub
        
    End Class
    
End Class
