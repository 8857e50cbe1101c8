-- Schema of "DBTraccion con Datos.mdb", an SQLite file read through the OLE DB stand-in.
-- Numbers are DOUBLE so that they read back as Double, as from the Access file. References compare
-- as Jet compares them, without trailing spaces.

CREATE TABLE Tractores (
    cod_referencia TEXT COLLATE RTRIM PRIMARY KEY, cod_modelo TEXT, qnu_potencia DOUBLE, qnu_PesEjeTra DOUBLE,
    qnu_PesEjeDel DOUBLE, qnu_PesEstTot DOUBLE, qnu_Batalla DOUBLE, qnu_AltEngan DOUBLE,
    qnu_AbsCentMas DOUBLE, qnu_RelMecani DOUBLE, txt_descripcion TEXT);

CREATE TABLE NeumatiTra (
    cod_referencia TEXT COLLATE RTRIM PRIMARY KEY, cod_tipo TEXT, cod_marca TEXT, cod_modelo TEXT,
    qnu_anchobalon DOUBLE, qnu_diameLlanta DOUBLE, qnu_pulgadas DOUBLE, qnu_diameSinCar DOUBLE,
    qnu_PresInfla DOUBLE, qnu_radioEst DOUBLE, qnu_radioRod DOUBLE, qnu_PesoMax DOUBLE,
    txt_descripcion TEXT);

CREATE TABLE NeumatiDel (
    cod_referencia TEXT COLLATE RTRIM PRIMARY KEY, cod_tipo TEXT, cod_marca TEXT, cod_modelo TEXT,
    qnu_anchobalon DOUBLE, qnu_diameLlanta DOUBLE, qnu_pulgadas DOUBLE, qnu_diameSinCar DOUBLE,
    qnu_PresInfla DOUBLE, qnu_radioEst DOUBLE, qnu_radioRod DOUBLE, qnu_PesoMax DOUBLE,
    txt_descripcion TEXT);

CREATE TABLE Condiciones (
    cod_referencia TEXT COLLATE RTRIM PRIMARY KEY, qnu_IndCono DOUBLE, qnu_TracHor DOUBLE, txt_descripcion TEXT);

-- Its text fields have the sizes of the program's DataSet and, as with Jet, refuse a longer value.
CREATE TABLE Predicciones (
    cod_referencia TEXT(50) COLLATE RTRIM PRIMARY KEY CHECK (length(cod_referencia) <= 50),
    cod_RefTrac TEXT(50) COLLATE RTRIM CHECK (length(cod_RefTrac) <= 50),
    cod_RefNeuTra TEXT(50) COLLATE RTRIM CHECK (length(cod_RefNeuTra) <= 50),
    cod_RefNeuDel TEXT(50) COLLATE RTRIM CHECK (length(cod_RefNeuDel) <= 50),
    cod_RefCondi TEXT(50) COLLATE RTRIM CHECK (length(cod_RefCondi) <= 50),
    xti_TipTeoria TEXT(50) CHECK (length(xti_TipTeoria) <= 50), xti_TipTracc TEXT(50) CHECK (length(xti_TipTracc) <= 50),
    qnu_NumCar_CN1 DOUBLE, qnu_NumCar_CN2 DOUBLE, qnu_Coefi_BN1 DOUBLE, qnu_Coefi_BN2 DOUBLE,
    qnu_Coefi_MN1 DOUBLE, qnu_Coefi_MN2 DOUBLE, qnu_ResiRod_RK1 DOUBLE, qnu_ResiRod_RK2 DOUBLE,
    qnu_PariRod_Mk DOUBLE, qnu_Deslizam_D DOUBLE, qnu_Deslizam_D2 DOUBLE, qnu_CoefTrac_mut DOUBLE,
    qnu_CoefTrac_mun DOUBLE, qnu_Deflexion_D1 DOUBLE, qnu_Deflexion_D2 DOUBLE,
    qnu_DefleMod_Dm1 DOUBLE, qnu_DefleMod_Dm2 DOUBLE, qnu_CoefRod_k1 DOUBLE, qnu_CoefRod_k2 DOUBLE,
    qnu_FuerTan_Ft DOUBLE, qnu_FuerTan2_Ft DOUBLE, qnu_AltSecTo_h1 DOUBLE, qnu_AltSecTo_h2 DOUBLE,
    qnu_ResRodV_RK DOUBLE, qnu_ReaVeSu_R1y DOUBLE, qnu_ReaVeSu_R2y DOUBLE, qnu_Version INTEGER);

CREATE TABLE IdioControl (
    cod_formulario TEXT, cod_control TEXT, num_indice INTEGER, cod_TipControl TEXT,
    cod_idioma TEXT, des_titulo TEXT);

CREATE TABLE Mensajes (cod_mensaje TEXT, cod_idioma TEXT, des_mensaje TEXT);

CREATE TABLE LisTeoria (cod_referencia TEXT, des_titulo TEXT, cod_idioma TEXT, cod_orden INTEGER);

CREATE TABLE LisTracc (cod_referencia TEXT, des_titulo TEXT, cod_idioma TEXT, cod_orden INTEGER);

CREATE TABLE IdioPlantilla (
    cod_TipoPlant TEXT, cod_idioma TEXT, des_literal TEXT, num_fila INTEGER, num_columna INTEGER);
