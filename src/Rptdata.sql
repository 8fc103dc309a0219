-- The report tables of ComponenteStampa/Rptdata.mdb, as SQLite for the stand-in of the Jet OLE DB provider
-- (stubs/OleDb): the print code fills them and the report printer reads them. Columns: those of the print
-- code's INSERTs; the dates it writes as text in the current culture are date columns.

CREATE TABLE [anagrafica articoli-dettagli] (
    codice TEXT, [codice a barre] TEXT, descrizione TEXT, tipologia TEXT, marca TEXT, [unità di misura] TEXT,
    [prezzo base di vendita] TEXT, [aliquota iva] TEXT);
CREATE TABLE [scheda anagrafica articoli-intestazione] (
    codice TEXT, [codice a barre] TEXT, descrizione TEXT, tipologia TEXT, marca TEXT, [unità di misura] TEXT,
    [prezzo base di vendita] TEXT, [aliquota iva] TEXT, note TEXT);
CREATE TABLE [scheda anagrafica articoli-dettagli] (
    [codice fornitore] TEXT, [ragione sociale] TEXT, prezzo TEXT, listino TEXT, [prezzo iva esclusa] TEXT,
    [prezzo iva inclusa] TEXT);
CREATE TABLE [anagrafica clienti-dettagli] (
    codice TEXT, [ragione sociale] TEXT, [codice fiscale] TEXT, [partita iva] TEXT, indirizzo TEXT,
    telefono TEXT, cellulare TEXT, fax TEXT, [e-mail] TEXT, web TEXT, cciaa TEXT, [registro iva] TEXT);
CREATE TABLE [scheda anagrafica clienti-intestazione] (
    codice TEXT, [ragione sociale] TEXT, [codice fiscale] TEXT, [partita iva] TEXT, indirizzo TEXT, cap TEXT,
    città TEXT, provincia TEXT, nazione TEXT, telefono TEXT, cellulare TEXT, fax TEXT, [e-mail] TEXT, web TEXT,
    banca TEXT, [codice iban] TEXT, [codice bic] TEXT, cciaa TEXT, [registro iva] TEXT,
    [condizioni di pagamento] TEXT, note TEXT);
CREATE TABLE [anagrafica fornitori-dettagli] (
    codice TEXT, [ragione sociale] TEXT, [codice fiscale] TEXT, [partita iva] TEXT, indirizzo TEXT,
    telefono TEXT, cellulare TEXT, fax TEXT, [e-mail] TEXT, web TEXT, cciaa TEXT, [registro iva] TEXT);
CREATE TABLE [scheda anagrafica fornitori-intestazione] (
    codice TEXT, [ragione sociale] TEXT, [codice fiscale] TEXT, [partita iva] TEXT, indirizzo TEXT, cap TEXT,
    città TEXT, provincia TEXT, nazione TEXT, telefono TEXT, cellulare TEXT, fax TEXT, [e-mail] TEXT, web TEXT,
    banca TEXT, [codice iban] TEXT, [codice bic] TEXT, cciaa TEXT, [registro iva] TEXT, note TEXT);
CREATE TABLE [anagrafica tecnici-dettagli] (
    codice TEXT, [ragione sociale] TEXT, [codice fiscale] TEXT, [partita iva] TEXT, indirizzo TEXT,
    telefono TEXT, cellulare TEXT, fax TEXT, [e-mail] TEXT, web TEXT, cciaa TEXT, [registro iva] TEXT);
CREATE TABLE [scheda anagrafica tecnici-intestazione] (
    codice TEXT, [ragione sociale] TEXT, [codice fiscale] TEXT, [partita iva] TEXT, indirizzo TEXT, cap TEXT,
    città TEXT, provincia TEXT, nazione TEXT, telefono TEXT, cellulare TEXT, fax TEXT, [e-mail] TEXT, web TEXT,
    banca TEXT, [codice iban] TEXT, [codice bic] TEXT, cciaa TEXT, [registro iva] TEXT, note TEXT);
CREATE TABLE [anagrafica soci-dettagli] (
    codice TEXT, nome TEXT, cognome TEXT, [codice fiscale] TEXT, [data di nascita] DATETIME, cap TEXT,
    città TEXT, provincia TEXT, indirizzo TEXT, telefono TEXT, cellulare TEXT, fax TEXT, [e-mail] TEXT,
    web TEXT, [luogo di nascita] TEXT, [tipo socio] TEXT, carica TEXT);
CREATE TABLE [scheda anagrafica soci-intestazione] (
    codice TEXT, nome TEXT, cognome TEXT, [codice fiscale] TEXT, [luogo di nascita] TEXT, indirizzo TEXT,
    cap TEXT, città TEXT, provincia TEXT, nazione TEXT, telefono TEXT, cellulare TEXT, fax TEXT, [e-mail] TEXT,
    web TEXT, [data di nascita] DATETIME, [tipo socio] TEXT, carica TEXT, foto TEXT, note TEXT);
CREATE TABLE [tessera-intestazione] (
    associazione TEXT, logo TEXT, codice TEXT, nome TEXT, cognome TEXT, [codice fiscale] TEXT,
    [tipo abbonamento] TEXT, indirizzo TEXT, cap TEXT, città TEXT, provincia TEXT, nazione TEXT,
    categoria TEXT, [fino al] DATETIME, [iscritto dal] DATETIME, [ultimo rinnovo] DATETIME,
    [data di nascita] DATETIME, [tipo socio] TEXT, carica TEXT, foto TEXT, [luogo di nascita] TEXT, note TEXT,
    [Codice a barre] TEXT);
CREATE TABLE [documenti-intestazione] (
    logo TEXT, [dati azienda] TEXT, [tipo di documento] TEXT, [numero documento] TEXT, [data documento] TEXT,
    [condizioni di pagamento] TEXT, destinatario TEXT, destinazione TEXT, [codice fiscale] TEXT,
    [partita iva] TEXT, [spese bancarie] TEXT, [spese di trasporto] TEXT, [totale spese] TEXT, imponibile TEXT,
    [iva %] TEXT, imposta TEXT, [totale imposta] TEXT, totale TEXT, note TEXT,
    [aspetto esteriore dei beni] TEXT, [peso lordo] TEXT, colli TEXT, porto TEXT, [trasporto a cura di] TEXT,
    [data inizio trasporto] TEXT, [ora inizio trasporto] TEXT, vettore TEXT, [causale del trasporto] TEXT,
    banca TEXT, iban TEXT, bic TEXT);
CREATE TABLE [documenti-dettagli] (
    codice TEXT, descrizione TEXT, um TEXT, quantità TEXT, [prezzo unitario] TEXT, sconto TEXT, importo TEXT,
    iva TEXT);
CREATE TABLE [bilancio-intestazione] (
    [movimenti dal] DATETIME, al DATETIME, [totale entrate] TEXT, [totale uscite] TEXT,
    [totale a pareggio] TEXT);
CREATE TABLE [bilancio-dettagli] (
    [descrizione (entrate)] TEXT, [importo (entrate)] TEXT, [descrizione (uscite)] TEXT,
    [importo (uscite)] TEXT);
CREATE TABLE [libro cassa-intestazione] (
    [movimenti dal] DATETIME, al DATETIME, [totale entrate] TEXT, [totale uscite] TEXT,
    [totale a pareggio] TEXT);
CREATE TABLE [libro cassa-dettagli] (
    data DATETIME, descrizione TEXT, operazione TEXT, partita TEXT, nominativo TEXT, importo TEXT);
CREATE TABLE [inventario-dettagli] (
    magazzino TEXT, articolo TEXT, giacenza TEXT, impegnato TEXT);
CREATE TABLE [sottoscorta-dettagli] (
    magazzino TEXT, articolo TEXT, giacenza TEXT, impegnato TEXT, [scorta minima] TEXT);
CREATE TABLE [valorizzazione-dettagli] (
    magazzino TEXT, articolo TEXT, giacenza TEXT, [valore medio] TEXT);
-- Nothing writes it; Valorizzazione empties it before printing.
CREATE TABLE [valorizzazione-intestazione] (ID INTEGER PRIMARY KEY AUTOINCREMENT);
