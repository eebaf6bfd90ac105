-- Schema of a new rombase, attached as "rombase": the configs that the start migrates.
CREATE TABLE rombase.[tbl_Rombase_DOSBox_Configs] (
	[id_Rombase_DOSBox_Configs] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE rombase.[tbl_Rombase_ScummVM_Configs] (
	[id_Rombase_ScummVM_Configs] INTEGER PRIMARY KEY AUTOINCREMENT
);
