-- MIBENIA database: tables, views, functions, procedures and first-run rows.
-- Plain T-SQL for SQL Server (case-insensitive collation); batches are split by GO lines.

CREATE SCHEMA CAJA
GO

-- Security, users and menus
CREATE TABLE dbo.Employe (
    Cod_Empleoye int NOT NULL PRIMARY KEY,
    Name varchar(50), LastName varchar(50),
    Date_Register datetime DEFAULT GETDATE(),
    Address varchar(250), Identidad varchar(30), Phone varchar(50), Email varchar(100),
    Status int NOT NULL DEFAULT 0)            -- 0 active, 1 inactive
CREATE TABLE dbo.Users (
    Users varchar(10) NOT NULL PRIMARY KEY,   -- employee code as text
    Password varchar(255),
    NextChangePaswords datetime,
    Status bit NOT NULL DEFAULT 0,            -- 0 active, 1 disabled
    IsFirtsTime bit NOT NULL DEFAULT 1)
CREATE TABLE dbo.Roles (idnumber int IDENTITY(1,1) PRIMARY KEY, Roles varchar(50))
CREATE TABLE dbo.Menu_Acceso (
    idnumber int NOT NULL PRIMARY KEY,
    Nombre_Amigable varchar(100),
    Opcion int NOT NULL DEFAULT 0)            -- 0 menu group, else idnumber of its group
CREATE TABLE dbo.Rol_a_Menu_Acceso (ID int IDENTITY(1,1) PRIMARY KEY, idRol int, idMenu int, Users int)
CREATE TABLE dbo.AccesoEmpresa (idnumber int IDENTITY(1,1) PRIMARY KEY, Users varchar(10), IdBusiness int, Activo bit DEFAULT 1)
GO

-- Companies and configuration
CREATE TABLE dbo.Business (
    ID int IDENTITY(1,1) PRIMARY KEY,
    ShortName varchar(50), Business_Name varchar(150), Address varchar(250), City varchar(100),
    Email varchar(100), Phone varchar(50), RTN varchar(30),
    Layout varchar(500),                      -- legend printed at the foot of documents
    Path_Imagen varchar(250),                 -- logo file
    Status int DEFAULT 1)
CREATE TABLE dbo.Parameters (
    ID int IDENTITY(1,1) PRIMARY KEY,
    SerialM int, Cod_Client int, N_Quotation int, N_Shipper int, Cod_Empleoye int,
    Purchase_Code int, ID_Delivery int, IDBussines int, N_Credito int, N_Debito int,
    DescuentoMayorEdad decimal(18,2))
CREATE TABLE dbo.Citys (id int IDENTITY(1,1) PRIMARY KEY, Descripcion varchar(100))
CREATE TABLE dbo.Type_Payment (ID int NOT NULL PRIMARY KEY, Descripcion varchar(50))
CREATE TABLE dbo.Cai_Header (
    ID int IDENTITY(1,1) PRIMARY KEY, Cai varchar(90), Date_Limit datetime,
    Status int DEFAULT 1, ID_Empire int, DateRegister datetime DEFAULT GETDATE())
CREATE TABLE dbo.Cai_Detail (
    ID int IDENTITY(1,1) PRIMARY KEY, ID_Cai_Header int, Doc_Description varchar(50),
    Qty_Otorgada int, Cai_Begin int, Cai_End int, Status int DEFAULT 1)
GO

-- Customers and providers
CREATE TABLE dbo.Cliente (
    ID int IDENTITY(1,1) PRIMARY KEY,
    Cod_Client char(50) NOT NULL,
    Name varchar(80), Identidad varchar(30) NOT NULL DEFAULT '', Type_Client varchar(10),
    Credito decimal(18,2), Email varchar(100), Telf_Contacto varchar(50), Contacto varchar(80),
    Address varchar(250),
    Status int DEFAULT 1, IdBusiness int,
    FormatPrinted int,                        -- 0/NULL detail layout, else wholesale layout
    DateRegister datetime DEFAULT GETDATE())
CREATE TABLE dbo.Provider (
    ID int IDENTITY(1,1) PRIMARY KEY,
    Code_Provider varchar(10), Name_Provider varchar(100), Company varchar(200),
    Address varchar(250), Phone varchar(50), Email varchar(100), RTN varchar(30),
    Type_Prov int,                            -- 1 Contado, else Credito
    Status int DEFAULT 1)
CREATE TABLE dbo.Provider_DataExtra (ID int IDENTITY(1,1) PRIMARY KEY, Code_Provider varchar(10), Name_Provider varchar(100), Phone_Provider varchar(50))
CREATE TABLE dbo.Provider_DataCAI (
    ID int IDENTITY(1,1) PRIMARY KEY, ID_Proveedor int,
    Validar_Desde datetime, Validar_Hasta datetime, CAI varchar(90), Desde bigint, Hasta bigint)
CREATE TABLE dbo.CostLogProvider (
    ID int IDENTITY(1,1) PRIMARY KEY, ID_Provider int, Part varchar(120),
    CostProduct decimal(18,2), DateRegister datetime DEFAULT GETDATE())
GO

-- Products, stock and locations
CREATE TABLE dbo.Part_Definition (
    Cod_Product varchar(50) NOT NULL PRIMARY KEY,
    Description varchar(120), ID_Group int,
    UNV decimal(18,2),                        -- sale price, tax included
    UNC decimal(18,2),                        -- cost
    IVAQuote decimal(18,2) DEFAULT 15,        -- tax percent, 0 = exempt
    Path_Imagen varchar(max),
    StockMinimoTienda int, StockMinimoBodega int,
    Users char(10), BarCode char(10),
    Status int DEFAULT 1, IDBusiness int DEFAULT 1,
    Is_Kit bit)
CREATE TABLE dbo.Object (
    ID_Object_Stock int IDENTITY(1,1) PRIMARY KEY,
    Serial int NOT NULL, Part varchar(120), Location varchar(10), Description varchar(250),
    Quantity int, Users varchar(10), idbusiness int, Date_Stemp datetime DEFAULT GETDATE())
CREATE TABLE dbo.Audit_trial (
    ID int IDENTITY(1,1) PRIMARY KEY,
    Serial int, Part varchar(120), To_From varchar(50), To_Loc varchar(50), Description varchar(250),
    Quantity int, Users varchar(10), TransferATType char(1), Date_Stamp datetime DEFAULT GETDATE())
CREATE TABLE dbo.Part_Kits (ID int IDENTITY(1,1) PRIMARY KEY, Part_KitFather varchar(90), Part_KitSon varchar(90), Status int DEFAULT 0)
CREATE TABLE dbo.PartClientMayoreo (
    ID int IDENTITY(1,1) PRIMARY KEY, Cod_Product int, UNV decimal(18,2), IVAQuote decimal(18,2),
    idBusiness int, idCliente int,
    Is_Kit bit)                               -- 1 = service item, no stock
CREATE TABLE dbo.Family_Part (Id int IDENTITY(1,1) PRIMARY KEY, Descripcion varchar(100), IDBussines int)
CREATE TABLE dbo.Group_Location (ID int IDENTITY(1,1) PRIMARY KEY, Description_Group varchar(50))
CREATE TABLE dbo.Location (
    ID int IDENTITY(1,1) PRIMARY KEY, Code varchar(5), Description varchar(100), IDBusiness int,
    Area int DEFAULT 0,                       -- 1 Bodega, 2 Tienda
    Stock_MinimoB int, Stock_MinimoT int, Longitud varchar(50))
CREATE TABLE dbo.bodegaventa (ID int IDENTITY(1,1) PRIMARY KEY, users int, empresa int, Locacion varchar(10))
CREATE TABLE dbo.CyclicalPproduct (
    ID int IDENTITY(1,1) PRIMARY KEY, Serial int, Part varchar(120), Quantity int,
    Location varchar(10), Date_Stamp datetime DEFAULT GETDATE())
CREATE TABLE dbo.TansferenciaOrden (
    ID int IDENTITY(1,1) PRIMARY KEY, Norden int, FechaOrden datetime DEFAULT GETDATE(),
    Comentario varchar(250), Idbusiness int, Codigo varchar(50), Cantidad int,
    Origen varchar(10), Ubicacion varchar(10), Users varchar(10),
    Status_Transfer int,                      -- 0 pending confirmation
    IdbusinessOrigen int)                     -- company of Origen (Idbusiness is Ubicacion's)
GO

-- Quotations, invoices, returns, proformas, payments
CREATE TABLE dbo.Quotation (
    ID int IDENTITY(1,1) PRIMARY KEY,
    NQuotation int NOT NULL,
    QuotationID AS NQuotation,                -- number shown to the user
    DateQuotation datetime DEFAULT GETDATE(),
    ID_Client varchar(50), idCliente int,
    Name_Client varchar(80), Address_Client varchar(250), Phone_Client varchar(50),
    Type_Quotation int,                       -- 0 Cliente Detalle, else Empresarial
    Serial_Product int, Part_Product varchar(90), Part_Complete varchar(90),
    Quantity int, Quantity_Complete int,
    Status int,                               -- 0 draft, 1 Pendiente, 2 Facturada
    QuotatioToShipper int DEFAULT 0,
    Discount decimal(18,4) DEFAULT 0,         -- percent
    Apply_Discount int DEFAULT 0,
    ID_Business int, Type_Money int, Condition_Paypal int,
    Paypal int,                               -- 1 Efectivo, 2 Credito, 3 Tarjeta Credito
    Validate_Quotation datetime, Seller int, Users varchar(10), Number_Shipper int)
CREATE TABLE dbo.Shipper (
    ID int IDENTITY(1,1) PRIMARY KEY,
    N_Shipper int NOT NULL,
    Type_Shipper int,                         -- 0 Cliente Detalle, 1 Empresarial
    ID_Client varchar(50), IdCliente int,
    Name varchar(80), Address varchar(250), Phone varchar(50),
    Date_Shipper datetime DEFAULT GETDATE(),
    Seller int, Serial_Product int, Quantity int,
    Part_Product varchar(90), Part_Complete varchar(90), Quantity_Complete int,
    Status varchar(10) DEFAULT 'Emitida',     -- Emitida / Anulada
    Status_SerialObject int DEFAULT 0,        -- 1 = stock discounted
    ID_Type_Payment int, ID_Business int, Users varchar(10),
    Discount decimal(18,4) DEFAULT 0, Apply_Discount int DEFAULT 0,
    TipoFactura varchar(10) DEFAULT 'Contado',
    PrintCopie int DEFAULT 0,                 -- 1 original printed
    ID_Quotation int)
CREATE TABLE dbo.Shipper_Dev (
    ID int IDENTITY(1,1) PRIMARY KEY,
    N_Shipper int NOT NULL, ID_Quotation int, Type_Shipper int,
    ID_Client varchar(50), IdCliente int, Name varchar(80),
    Date_Shipper datetime DEFAULT GETDATE(), Seller int, Serial_Product int,
    Part_Complete varchar(90), Quantity_Complete int,
    Status varchar(10) DEFAULT 'Emitida', Discount decimal(18,4) DEFAULT 0,
    ID_Business int, Users varchar(10))
CREATE TABLE dbo.Shipper_Proforma (
    ID int IDENTITY(1,1) PRIMARY KEY,
    N_Shipper int NOT NULL, Type_Shipper int, ID_Client varchar(50), IdCliente int,
    Name varchar(80), Address varchar(250), Phone varchar(50),
    Date_Shipper datetime DEFAULT GETDATE(), Seller int, Serial_Product int, Quantity int,
    Part_Product varchar(90), Part_Complete varchar(90), Quantity_Complete int,
    Status varchar(10) DEFAULT 'Emitida', TipoFactura varchar(10) DEFAULT 'Contado', ID_Type_Payment int,
    Discount decimal(18,4) DEFAULT 0, Apply_Discount int DEFAULT 0,
    ID_Business int, Users varchar(10))
CREATE TABLE dbo.Payment_Shipper (
    id int IDENTITY(1,1) PRIMARY KEY, N_shipper int, DatePayment datetime DEFAULT GETDATE(),
    Type_Payment varchar(50), Check_Number varchar(50), Value_Payment decimal(18,2))
CREATE TABLE dbo.Delivery_Receipt (
    ID_Delivery int NOT NULL PRIMARY KEY, Nombre varchar(50), Purchase_Code varchar(10),
    Atencion varchar(50), Address varchar(80), Seller int, DateRegister datetime DEFAULT GETDATE())
GO

-- Purchasing
CREATE TABLE dbo.Purchase_Header (
    Purchase_Code varchar(10) NOT NULL PRIMARY KEY,
    Code_Provider varchar(10), name_provider varchar(100), N_Shipper varchar(50),
    Date_Purchase datetime DEFAULT GETDATE(),
    Moneda int, Transporte int, Tipo_Entrega int,   -- 0/1: Lempiras/Dolares, Local/Extranjera, Aproximada/Confirmada
    Descuento decimal(18,2), Save_Complete int DEFAULT 0,
    Status varchar(10) DEFAULT 'Pendiente')
CREATE TABLE dbo.Purchase_Details (
    ID int IDENTITY(1,1) PRIMARY KEY, Purchase_Code varchar(10), Part varchar(120),
    Qty int, Precie decimal(18,2),
    Sva_Complete int DEFAULT 0)               -- 0 = unsaved line
CREATE TABLE dbo.Quotation_Header_Provider (
    quotation_provider int NOT NULL PRIMARY KEY, cod_provider varchar(20), name_provider varchar(100),
    date_quotation datetime DEFAULT GETDATE(), users int,
    Status int DEFAULT 0)                     -- 0 En Proceso, 1 Pasa a Orden Compra, 2 Cancelada
CREATE TABLE dbo.Quotation_Details_Provider (
    ID int IDENTITY(1,1) PRIMARY KEY, ID_ProviderQuotation int, Part varchar(100), Qty int, Precie decimal(18,2))
CREATE TABLE dbo.Data_ReportGlobalAdmon (
    ID int IDENTITY(1,1) PRIMARY KEY, Part varchar(100), QtyProduct int, Semana int, Mes int, Tipo nchar(10))
GO

-- Cash register
CREATE TABLE CAJA.Apertura_Caja (
    id int IDENTITY(1,1) PRIMARY KEY, Idempresa int, Ncaja int, Fecha datetime DEFAULT GETDATE(),
    Monto decimal(18,2), Usuario int,
    Status int DEFAULT 1,                     -- 1 open, 0 closed
    FechaCierre datetime, UsuarioCierre int, TotalVentas decimal(18,2), TotalRetiros decimal(18,2))
CREATE TABLE CAJA.Retiros_Caja (
    id int IDENTITY(1,1) PRIMARY KEY, IdNCaja int, Descripcion varchar(250), Monto decimal(18,2),
    Usuario int, FechaTransaccion datetime DEFAULT GETDATE())
GO

-- Lines of every sales document with their amounts. Prices include tax (Part_Definition.UNV);
-- the net price takes out IVAQuote percent, Discount is a percent of the net amount.
CREATE VIEW dbo.Doc_Lines AS
SELECT DocType = 'S', DocNo = N_Shipper, ID, Serial_Product, Qty = ISNULL(Quantity, Quantity_Complete), Discount FROM dbo.Shipper
UNION ALL
SELECT 'Q', NQuotation, ID, Serial_Product, ISNULL(Quantity, Quantity_Complete), Discount FROM dbo.Quotation
UNION ALL
SELECT 'P', N_Shipper, ID, Serial_Product, ISNULL(Quantity, Quantity_Complete), Discount FROM dbo.Shipper_Proforma
UNION ALL
SELECT 'D', N_Shipper, ID, Serial_Product, Quantity_Complete, Discount FROM dbo.Shipper_Dev
GO
CREATE VIEW dbo.Doc_Amounts AS
SELECT X.DocType, X.DocNo, X.ID, X.Serial_Product, X.Qty, X.Disc, X.Rate, X.Precio, X.Subtotal, X.DescuentoN,
       Iva = ROUND((X.Subtotal - X.DescuentoN) * X.Rate, 2),
       Total = X.Subtotal - X.DescuentoN + ROUND((X.Subtotal - X.DescuentoN) * X.Rate, 2)
FROM (SELECT Y.DocType, Y.DocNo, Y.ID, Y.Serial_Product, Y.Qty, Y.Disc, Y.Rate, Y.Precio,
             Subtotal = Y.Precio * Y.Qty,
             DescuentoN = ROUND(Y.Precio * Y.Qty * Y.Disc / 100, 2)
      FROM (SELECT L.DocType, L.DocNo, L.ID, L.Serial_Product, Qty = ISNULL(L.Qty, 0), Disc = ISNULL(L.Discount, 0),
                   Rate = ISNULL(PD.IVAQuote, 15) / 100,
                   Precio = ROUND(ISNULL(PD.UNV, 0) / (1 + ISNULL(PD.IVAQuote, 15) / 100), 2)
            FROM dbo.Doc_Lines L
            LEFT JOIN dbo.Part_Definition PD ON PD.Cod_Product = CAST(L.Serial_Product AS varchar(50))) Y) X
GO
-- One row per invoice / quotation / proforma / return with its total.
CREATE VIEW dbo.Shipper_Details AS
SELECT IdQuotatio = DocNo, Subtotal = CAST(SUM(Subtotal) AS decimal(18,2)), Descuento = CAST(SUM(DescuentoN) AS decimal(18,2)),
       ISV = CAST(SUM(Iva) AS decimal(18,2)), Total = CAST(SUM(Total) AS decimal(18,2))
FROM dbo.Doc_Amounts WHERE DocType = 'S' GROUP BY DocNo
GO
CREATE VIEW dbo.Quotation_Details AS
SELECT IdQuotatio = DocNo, Subtotal = CAST(SUM(Subtotal) AS decimal(18,2)), Descuento = CAST(SUM(DescuentoN) AS decimal(18,2)),
       ISV = CAST(SUM(Iva) AS decimal(18,2)), Total = CAST(SUM(Total) AS decimal(18,2))
FROM dbo.Doc_Amounts WHERE DocType = 'Q' GROUP BY DocNo
GO
CREATE VIEW dbo.Shipper_Proforma_Details AS
SELECT IdQuotatio = DocNo, Subtotal = CAST(SUM(Subtotal) AS decimal(18,2)), Descuento = CAST(SUM(DescuentoN) AS decimal(18,2)),
       ISV = CAST(SUM(Iva) AS decimal(18,2)), Total = CAST(SUM(Total) AS decimal(18,2))
FROM dbo.Doc_Amounts WHERE DocType = 'P' GROUP BY DocNo
GO
CREATE VIEW dbo.Shipper_Details_Deev AS
SELECT IdQuotatio = DocNo, Subtotal = CAST(SUM(Subtotal) AS decimal(18,2)), Descuento = CAST(SUM(DescuentoN) AS decimal(18,2)),
       ISV = CAST(SUM(Iva) AS decimal(18,2)), Total = CAST(SUM(Total) AS decimal(18,2))
FROM dbo.Doc_Amounts WHERE DocType = 'D' GROUP BY DocNo
GO
-- Daily sales: one row per issued invoice.
CREATE VIEW dbo.CierreDiario AS
SELECT NShipper = S.N_Shipper, IdClient = MAX(ISNULL(S.IdCliente, C.ID)),
       Subtotal = CAST(SUM(A.Subtotal) AS decimal(18,2)), ISV = CAST(SUM(A.Iva) AS decimal(18,2)),
       Descuento = CAST(SUM(A.DescuentoN) AS decimal(18,2)), Total = CAST(SUM(A.Total) AS decimal(18,2)),
       ShipperDate = MIN(S.Date_Shipper), Seller = MAX(S.Seller), ID_Business = MAX(S.ID_Business),
       TipoFactura = MAX(S.TipoFactura)
FROM dbo.Shipper S
JOIN dbo.Doc_Amounts A ON A.DocType = 'S' AND A.ID = S.ID
LEFT JOIN dbo.Cliente C ON C.Cod_Client = S.ID_Client
WHERE S.Status = 'Emitida'
GROUP BY S.N_Shipper
GO

-- Stock of a product available for sale to a user: its sales warehouses (bodegaventa) in that company.
-- Returned as text: callers union it with '' into a text grid column.
CREATE FUNCTION dbo.VerInventario_Venta (@Cod_Product varchar(50), @IDBusiness int, @Users varchar(10))
RETURNS varchar(20)
AS
BEGIN
    RETURN (SELECT CAST(ISNULL(SUM(O.Quantity), 0) AS varchar(20)) FROM dbo.Object O
            WHERE O.Part = @Cod_Product AND O.Quantity > 0
              AND O.Location IN (SELECT B.Locacion FROM dbo.bodegaventa B WHERE B.users = @Users AND B.empresa = @IDBusiness))
END
GO
-- Whether a delivery receipt exists for the document number.
CREATE FUNCTION dbo.Comprobante (@N_Shipper int)
RETURNS varchar(2)
AS
BEGIN
    RETURN (SELECT CASE WHEN COUNT(*) > 0 THEN 'Si' ELSE 'No' END FROM dbo.Delivery_Receipt
            WHERE Purchase_Code = CAST(@N_Shipper AS varchar(10)))
END
GO

-- Invoice print data: one row per line of invoice @Fact (Path_Imagen: as in SP_PrintQuotation).
CREATE PROCEDURE dbo.SP_GenerateShipper @Fact int
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @Total decimal(18,2), @SumDesc decimal(18,2), @Letras varchar(300), @rest bigint, @i int, @n int, @r int, @w varchar(100)
    DECLARE @U varchar(400), @T varchar(100), @C varchar(200)
    SET @U = 'UNO         DOS         TRES        CUATRO      CINCO       SEIS        SIETE       OCHO        NUEVE       DIEZ        ONCE        DOCE        TRECE       CATORCE     QUINCE      DIECISEIS   DIECISIETE  DIECIOCHO   DIECINUEVE  VEINTE      VEINTIUNO   VEINTIDOS   VEINTITRES  VEINTICUATROVEINTICINCO VEINTISEIS  VEINTISIETE VEINTIOCHO  VEINTINUEVE '
    SET @T = 'TREINTA   CUARENTA  CINCUENTA SESENTA   SETENTA   OCHENTA   NOVENTA   '
    SET @C = 'CIENTO        DOSCIENTOS    TRESCIENTOS   CUATROCIENTOS QUINIENTOS    SEISCIENTOS   SETECIENTOS   OCHOCIENTOS   NOVECIENTOS   '
    SELECT @Total = Total, @SumDesc = Descuento FROM dbo.Shipper_Details WHERE IdQuotatio = @Fact
    SET @Total = ISNULL(@Total, 0)
    -- amount in words: millions, thousands, units
    SET @rest = CAST(@Total AS bigint)
    SET @Letras = ''
    SET @i = 0
    WHILE @i < 3
    BEGIN
        SET @n = CASE @i WHEN 0 THEN (@rest / 1000000) % 1000 WHEN 1 THEN (@rest / 1000) % 1000 ELSE @rest % 1000 END
        SET @r = @n % 100
        SET @w = CASE WHEN @n = 100 THEN 'CIEN' WHEN @n >= 100 THEN RTRIM(SUBSTRING(@C, (@n / 100 - 1) * 14 + 1, 14)) ELSE '' END
        IF @r > 0 AND @r < 30
            SET @w = LTRIM(@w + ' ' + RTRIM(SUBSTRING(@U, (@r - 1) * 12 + 1, 12)))
        IF @r >= 30
            SET @w = LTRIM(@w + ' ' + RTRIM(SUBSTRING(@T, (@r / 10 - 3) * 10 + 1, 10))
                     + CASE WHEN @r % 10 > 0 THEN ' Y ' + RTRIM(SUBSTRING(@U, (@r % 10 - 1) * 12 + 1, 12)) ELSE '' END)
        IF @n > 0
        BEGIN
            IF @i < 2 AND RIGHT(@w, 3) = 'UNO'
                SET @w = LEFT(@w, LEN(@w) - 1)
            SET @Letras = @Letras + ' ' + CASE WHEN @i = 0 AND @n = 1 THEN 'UN MILLON' WHEN @i = 0 THEN @w + ' MILLONES'
                                               WHEN @i = 1 AND @n = 1 THEN 'MIL' WHEN @i = 1 THEN @w + ' MIL' ELSE @w END
        END
        SET @i = @i + 1
    END
    IF @rest = 0
        SET @Letras = 'CERO'
    SET @Letras = LTRIM(@Letras) + ' LEMPIRAS CON ' + RIGHT('0' + CAST(CAST(ROUND((@Total - @rest) * 100, 0) AS int) AS varchar(3)), 2) + '/100'

    SELECT ID = S.ID, Bussiness_name = B.Business_Name, Address = B.Address, City = B.City, Email = B.Email,
           Phone = B.Phone, RTNEmpresa = B.RTN, Layout = B.Layout, CAI = CH.Cai,
           Rango1 = '000-001-01-' + RIGHT('00000000' + CAST(CD.Cai_Begin AS varchar(8)), 8),
           Rango2 = '000-001-01-' + RIGHT('00000000' + CAST(CD.Cai_End AS varchar(8)), 8),
           Fecha_Limite = CH.Date_Limit, Emitida = RTRIM(E.Name + ' ' + ISNULL(E.LastName, '')), ID_Business = S.ID_Business,
           Cliente = RTRIM(S.ID_Client),
           Nombre = CASE WHEN S.Type_Shipper = 0 AND ISNULL(S.Name, '') <> '' THEN S.Name ELSE C.Name END,
           Direccion = CASE WHEN ISNULL(S.Address, '') <> '' THEN S.Address ELSE C.Address END,
           RNT = C.Identidad, Tipo_Pago = ISNULL(TP.Descripcion, S.TipoFactura),
           Fact = RIGHT('00000000' + CAST(S.N_Shipper AS varchar(8)), 8),
           Cant = CAST(A.Qty AS int), Descp = PD.Description, Precio = CAST(A.Precio AS decimal(18,2)),
           Subtotal = CAST(A.Subtotal AS decimal(18,2)), Descuento = CAST(A.Disc AS decimal(18,2)),
           DescuentoN = CAST(A.DescuentoN AS decimal(18,2)), SumDescuento = CAST(ISNULL(@SumDesc, 0) AS decimal(18,2)),
           PrintCopie = CASE WHEN S.PrintCopie = 1 THEN 'ORIGINAL' ELSE 'COPIA' END,
           TotalLetras = @Letras, Total = CAST(@Total AS decimal(18,2)), Fecha_Fact = CONVERT(varchar(10), S.Date_Shipper, 103),
           Kit = CASE WHEN S.Part_Complete IS NULL THEN '0' ELSE '1' END,
           TipoFactura = S.TipoFactura, Apply_Discount = ISNULL(S.Apply_Discount, 0), Iva = CAST(A.Iva AS decimal(18,2)),
           VentaExenta = CAST(CASE WHEN A.Rate = 0 THEN A.Subtotal - A.DescuentoN ELSE 0 END AS decimal(18,2)),
           VentaGrabada15 = CAST(CASE WHEN A.Rate > 0 THEN A.Subtotal - A.DescuentoN ELSE 0 END AS decimal(18,2)),
           Path_Imagen = CAST(NULL AS varbinary(max))
    FROM dbo.Shipper S
    JOIN dbo.Doc_Amounts A ON A.DocType = 'S' AND A.ID = S.ID
    LEFT JOIN dbo.Part_Definition PD ON PD.Cod_Product = CAST(S.Serial_Product AS varchar(50))
    LEFT JOIN dbo.Business B ON B.ID = S.ID_Business
    LEFT JOIN dbo.Cliente C ON C.ID = S.IdCliente OR (S.IdCliente IS NULL AND C.Cod_Client = S.ID_Client)
    LEFT JOIN dbo.Employe E ON E.Cod_Empleoye = S.Seller
    LEFT JOIN dbo.Type_Payment TP ON TP.ID = S.ID_Type_Payment
    LEFT JOIN dbo.Cai_Header CH ON CH.ID = (SELECT MAX(H.ID) FROM dbo.Cai_Header H WHERE H.ID_Empire = S.ID_Business AND H.Status = 1)
    LEFT JOIN dbo.Cai_Detail CD ON CD.ID_Cai_Header = CH.ID AND CD.Doc_Description = 'Factura' AND CD.Status = 1
    WHERE S.N_Shipper = @Fact
    ORDER BY S.ID
END
GO

-- Quotation print data: one row per line of quotation @NQuotation. The report's picture takes bytes
-- and Business keeps only the logo's file name, so Path_Imagen is empty.
CREATE PROCEDURE dbo.SP_PrintQuotation @NQuotation int
AS
BEGIN
    SET NOCOUNT ON
    SELECT Business_Name = B.Business_Name, Address = B.Address, City = B.City, Email = B.Email, Phone = B.Phone,
           RTNEmpresa = B.RTN, Layout3 = B.Layout, Cai = CH.Cai,
           Rango1 = '000-001-01-' + RIGHT('00000000' + CAST(CD.Cai_Begin AS varchar(8)), 8),
           Rango2 = '000-001-01-' + RIGHT('00000000' + CAST(CD.Cai_End AS varchar(8)), 8),
           Path_Imagen = CAST(NULL AS varbinary(max)), Fecha_Limite = CH.Date_Limit,
           NQuotation = RIGHT('00000000' + CAST(Q.NQuotation AS varchar(8)), 8),
           Type_Client = C.Type_Client, Cod_Client = RTRIM(Q.ID_Client),
           NombreCliente = CASE WHEN ISNULL(Q.Name_Client, '') <> '' THEN Q.Name_Client ELSE C.Name END,
           Direccion = CASE WHEN ISNULL(Q.Address_Client, '') <> '' THEN Q.Address_Client ELSE C.Address END,
           Validate_Quotation = Q.Validate_Quotation,
           Type_Payapl = CASE Q.Paypal WHEN 2 THEN 'Credito' WHEN 3 THEN 'Tarjeta Credito' ELSE 'Efectivo' END,
           Entrega = CASE WHEN Q.Condition_Paypal = 1 THEN 'Programada' ELSE 'Inmediata' END,
           Name = RTRIM(E.Name + ' ' + ISNULL(E.LastName, '')), Cod = Q.Serial_Product, Medida = PD.Description,
           Quantity = CAST(A.Qty AS int), Precio = CAST(A.Precio AS decimal(18,2)),
           subtotal = CAST(A.Subtotal - A.DescuentoN AS decimal(18,2)), Imp = CAST(A.Iva AS decimal(18,2)), Total = CAST(A.Total AS decimal(18,2))
    FROM dbo.Quotation Q
    JOIN dbo.Doc_Amounts A ON A.DocType = 'Q' AND A.ID = Q.ID
    LEFT JOIN dbo.Part_Definition PD ON PD.Cod_Product = CAST(Q.Serial_Product AS varchar(50))
    LEFT JOIN dbo.Business B ON B.ID = Q.ID_Business
    LEFT JOIN dbo.Cliente C ON C.ID = Q.idCliente OR (Q.idCliente IS NULL AND C.Cod_Client = Q.ID_Client)
    LEFT JOIN dbo.Employe E ON E.Cod_Empleoye = Q.Seller
    LEFT JOIN dbo.Cai_Header CH ON CH.ID = (SELECT MAX(H.ID) FROM dbo.Cai_Header H WHERE H.ID_Empire = Q.ID_Business AND H.Status = 1)
    LEFT JOIN dbo.Cai_Detail CD ON CD.ID_Cai_Header = CH.ID AND CD.Doc_Description = 'Factura' AND CD.Status = 1
    WHERE Q.NQuotation = @NQuotation
    ORDER BY Q.ID
END
GO

-- Cash-sale invoices of company @Empresa issued between two dates, with what was paid (Imagen: as in
-- SP_PrintQuotation).
CREATE PROCEDURE dbo.SP_PrintVentaContado @FInicial datetime, @FFinal datetime, @Empresa int
AS
BEGIN
    SET NOCOUNT ON
    SELECT Factura = '000-001-01-' + RIGHT('00000000' + CAST(CD.NShipper AS varchar(8)), 8),
           FechaFact = CAST(CD.ShipperDate AS datetime), Vendedor = RTRIM(E.Name + ' ' + ISNULL(E.LastName, '')), Cliente = C.Name,
           Subtotal = CAST(CD.Subtotal - CD.Descuento AS decimal(18,2)), IVA = CAST(CD.ISV AS decimal(18,2)), Total = CAST(CD.Total AS decimal(18,2)),
           FInicial = CAST(@FInicial AS datetime), FFinal = CAST(@FFinal AS datetime),
           Empresa = B.Business_Name, Imagen = CAST(NULL AS varbinary(max)),
           Estatus = CASE WHEN ISNULL(P.Pagado, 0) >= CD.Total THEN 'Pagada' ELSE 'Pendiente' END,
           Abono = CAST(ISNULL(P.Pagado, 0) AS decimal(18,2)), Saldo = CAST(CD.Total - ISNULL(P.Pagado, 0) AS decimal(18,2))
    FROM dbo.CierreDiario CD
    LEFT JOIN dbo.Cliente C ON C.ID = CD.IdClient
    LEFT JOIN dbo.Employe E ON E.Cod_Empleoye = CD.Seller
    LEFT JOIN dbo.Business B ON B.ID = CD.ID_Business
    LEFT JOIN (SELECT N_shipper, Pagado = SUM(Value_Payment) FROM dbo.Payment_Shipper GROUP BY N_shipper) P ON P.N_shipper = CD.NShipper
    WHERE CD.TipoFactura = 'Contado' AND CD.ID_Business = @Empresa
      AND CAST(CD.ShipperDate AS date) BETWEEN CAST(@FInicial AS date) AND CAST(@FFinal AS date)
    ORDER BY CD.NShipper
END
GO

-- Products sold between two dates: @Tipo 1 best sellers first, otherwise least sold first.
CREATE PROCEDURE dbo.SP_ProductosMasVendidos @DateBegin datetime, @EndDate datetime, @Tipo int
AS
BEGIN
    SET NOCOUNT ON
    SELECT Producto = PD.Cod_Product, Descripcion = PD.Description, Cantidad = SUM(A.Qty), Total = CAST(SUM(A.Total) AS decimal(18,2))
    FROM dbo.Shipper S
    JOIN dbo.Doc_Amounts A ON A.DocType = 'S' AND A.ID = S.ID
    JOIN dbo.Part_Definition PD ON PD.Cod_Product = CAST(S.Serial_Product AS varchar(50))
    WHERE S.Status = 'Emitida'
      AND CAST(S.Date_Shipper AS date) BETWEEN CAST(@DateBegin AS date) AND CAST(@EndDate AS date)
    GROUP BY PD.Cod_Product, PD.Description
    ORDER BY CASE WHEN @Tipo = 1 THEN -SUM(A.Qty) ELSE SUM(A.Qty) END, PD.Cod_Product
END
GO

-- Takes the stock of the lines of invoice @NShipper out of location @Loc (any location when NULL),
-- oldest stock rows first; service items of the client (PartClientMayoreo.Is_Kit = 1) are skipped.
CREATE PROCEDURE dbo.SP_DiscountStock @NShipper int, @Loc varchar(10), @Users varchar(10)
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @id int, @serial int, @qty int, @cli int, @oid int, @have int, @take int
    SELECT @id = MIN(ID) FROM dbo.Shipper WHERE N_Shipper = @NShipper
    WHILE @id IS NOT NULL
    BEGIN
        SELECT @serial = Serial_Product, @qty = ISNULL(Quantity, Quantity_Complete), @cli = IdCliente FROM dbo.Shipper WHERE ID = @id
        IF (SELECT COUNT(*) FROM dbo.PartClientMayoreo WHERE idCliente = @cli AND Cod_Product = @serial AND Is_Kit = 1) = 0
        BEGIN
            INSERT INTO dbo.Audit_trial (Serial, Part, To_From, To_Loc, Description, Quantity, Users, TransferATType, Date_Stamp)
            VALUES (@serial, CAST(@serial AS varchar(50)), ISNULL(@Loc, ''), '', 'Factura: ' + CAST(@NShipper AS varchar(20)), -@qty, @Users, 'F', GETDATE())
            SELECT @oid = MIN(ID_Object_Stock) FROM dbo.Object WHERE Serial = @serial AND Quantity > 0 AND (Location = @Loc OR @Loc IS NULL)
            WHILE @qty > 0 AND @oid IS NOT NULL
            BEGIN
                SELECT @have = Quantity FROM dbo.Object WHERE ID_Object_Stock = @oid
                SET @take = CASE WHEN @have < @qty THEN @have ELSE @qty END
                UPDATE dbo.Object SET Quantity = Quantity - @take WHERE ID_Object_Stock = @oid
                SET @qty = @qty - @take
                SELECT @oid = MIN(ID_Object_Stock) FROM dbo.Object WHERE Serial = @serial AND Quantity > 0 AND (Location = @Loc OR @Loc IS NULL)
            END
        END
        UPDATE dbo.Shipper SET Status_SerialObject = 1 WHERE ID = @id
        SELECT @id = MIN(ID) FROM dbo.Shipper WHERE N_Shipper = @NShipper AND ID > @id
    END
END
GO

-- Turns quotation @NQuotation into invoice lines; the new invoice number comes back in @NShipper.
CREATE PROCEDURE dbo.SP_CreateQuotation_Shipper @NQuotation int, @IdBusiness int, @NShipper int OUTPUT
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @user varchar(10), @loc varchar(10)
    IF (SELECT COUNT(*) FROM dbo.Quotation WHERE NQuotation = @NQuotation) = 0
        RETURN
    SELECT @NShipper = ISNULL(MAX(N_Shipper), 2016001) FROM dbo.Parameters
    SELECT @user = MAX(ISNULL(Users, CAST(Seller AS varchar(10)))) FROM dbo.Quotation WHERE NQuotation = @NQuotation
    SELECT TOP 1 @loc = Locacion FROM dbo.bodegaventa WHERE users = @user AND empresa = @IdBusiness
    INSERT INTO dbo.Shipper (N_Shipper, Type_Shipper, ID_Client, IdCliente, Name, Address, Phone, Date_Shipper, Seller,
                             Serial_Product, Quantity, Part_Product, Part_Complete, Quantity_Complete, Status,
                             Status_SerialObject, ID_Type_Payment, ID_Business, Users, Discount, Apply_Discount,
                             TipoFactura, PrintCopie, ID_Quotation)
    SELECT @NShipper, ISNULL(Type_Quotation, CASE WHEN ID_Client LIKE 'HN-0002017389%' THEN 0 ELSE 1 END),
           ID_Client, idCliente, Name_Client, Address_Client, Phone_Client, GETDATE(), Seller,
           Serial_Product, Quantity, Part_Product, Part_Complete, Quantity_Complete, 'Emitida',
           0, Paypal, @IdBusiness, Users, ISNULL(Discount, 0), ISNULL(Apply_Discount, 0),
           CASE WHEN Paypal = 2 THEN 'Crédito' ELSE 'Contado' END, 0, @NQuotation
    FROM dbo.Quotation WHERE NQuotation = @NQuotation ORDER BY ID
    EXEC dbo.SP_DiscountStock @NShipper, @loc, @user
    UPDATE dbo.Quotation SET Status = 2, QuotatioToShipper = 1 WHERE NQuotation = @NQuotation
    UPDATE dbo.Parameters SET N_Shipper = @NShipper + 1
END
GO

-- Turns proforma @NProforma into invoice lines; the new invoice number comes back in @NShipper.
CREATE PROCEDURE dbo.SP_CreateQuotation_ShipperProforma @NProforma int, @IdBusiness int, @NShipper int OUTPUT
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @user varchar(10), @loc varchar(10)
    IF (SELECT COUNT(*) FROM dbo.Shipper_Proforma WHERE N_Shipper = @NProforma) = 0
        RETURN
    SELECT @NShipper = ISNULL(MAX(N_Shipper), 2016001) FROM dbo.Parameters
    SELECT @user = MAX(ISNULL(Users, CAST(Seller AS varchar(10)))) FROM dbo.Shipper_Proforma WHERE N_Shipper = @NProforma
    SELECT TOP 1 @loc = Locacion FROM dbo.bodegaventa WHERE users = @user AND empresa = @IdBusiness
    INSERT INTO dbo.Shipper (N_Shipper, Type_Shipper, ID_Client, IdCliente, Name, Address, Phone, Date_Shipper, Seller,
                             Serial_Product, Quantity, Part_Product, Part_Complete, Quantity_Complete, Status,
                             Status_SerialObject, ID_Type_Payment, ID_Business, Users, Discount, Apply_Discount,
                             TipoFactura, PrintCopie, ID_Quotation)
    SELECT @NShipper, Type_Shipper, ID_Client, IdCliente, Name, Address, Phone, GETDATE(), Seller,
           Serial_Product, Quantity, Part_Product, Part_Complete, Quantity_Complete, 'Emitida',
           0, ID_Type_Payment, @IdBusiness, Users, ISNULL(Discount, 0), ISNULL(Apply_Discount, 0),
           ISNULL(TipoFactura, 'Contado'), 0, @NProforma
    FROM dbo.Shipper_Proforma WHERE N_Shipper = @NProforma ORDER BY ID
    EXEC dbo.SP_DiscountStock @NShipper, @loc, @user
    UPDATE dbo.Shipper_Proforma SET Status = 'Facturada' WHERE N_Shipper = @NProforma
    UPDATE dbo.Parameters SET N_Shipper = @NShipper + 1
END
GO

-- A line added to a quotation takes the date of its first line: one quotation carries one date.
CREATE TRIGGER dbo.TR_Quotation_Fecha ON dbo.Quotation AFTER INSERT
AS
BEGIN
    SET NOCOUNT ON
    UPDATE Q SET DateQuotation = (SELECT MIN(F.DateQuotation) FROM dbo.Quotation F WHERE F.NQuotation = Q.NQuotation)
    FROM dbo.Quotation Q JOIN inserted I ON I.ID = Q.ID
END
GO

-- Moves @Qty of product @Part into location @To of company @ToBusiness, taking it out of location
-- @From of company @FromBusiness first (oldest stock rows first) when @From is given; logs the move
-- in Audit_trial.
CREATE PROCEDURE dbo.SP_MoveStock @Part varchar(50), @Qty int, @From varchar(10), @FromBusiness int, @To varchar(10), @ToBusiness int, @Users varchar(10), @Description varchar(250), @Type char(1)
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @serial int, @left int, @oid int, @have int, @take int
    SET @serial = CAST(@Part AS int)
    SET @left = @Qty
    IF @From IS NOT NULL
    BEGIN
        SELECT @oid = MIN(ID_Object_Stock) FROM dbo.Object WHERE Serial = @serial AND Location = @From AND idbusiness = @FromBusiness AND Quantity > 0
        WHILE @left > 0 AND @oid IS NOT NULL
        BEGIN
            SELECT @have = Quantity FROM dbo.Object WHERE ID_Object_Stock = @oid
            SET @take = CASE WHEN @have < @left THEN @have ELSE @left END
            UPDATE dbo.Object SET Quantity = Quantity - @take WHERE ID_Object_Stock = @oid
            SET @left = @left - @take
            SELECT @oid = MIN(ID_Object_Stock) FROM dbo.Object WHERE Serial = @serial AND Location = @From AND idbusiness = @FromBusiness AND Quantity > 0
        END
    END
    SET @oid = NULL
    SELECT @oid = MIN(ID_Object_Stock) FROM dbo.Object WHERE Serial = @serial AND Location = @To AND idbusiness = @ToBusiness
    IF @oid IS NULL
        INSERT INTO dbo.Object (Serial, Part, Location, Description, Quantity, Users, idbusiness, Date_Stemp)
        VALUES (@serial, @Part, @To, @Description, @Qty, @Users, @ToBusiness, GETDATE())
    ELSE
        UPDATE dbo.Object SET Quantity = Quantity + @Qty, Users = @Users, Date_Stemp = GETDATE() WHERE ID_Object_Stock = @oid
    INSERT INTO dbo.Audit_trial (Serial, Part, To_From, To_Loc, Description, Quantity, Users, TransferATType, Date_Stamp)
    VALUES (@serial, @Part, ISNULL(@From, ''), @To, @Description, @Qty, @Users, @Type, GETDATE())
END
GO

-- Opens the cash register of a company with an amount.
CREATE PROCEDURE CAJA.OpenCashBack @Idempresa int, @Monto decimal(18,2), @Usuario int
AS
BEGIN
    DECLARE @n int
    SELECT @n = ISNULL(MAX(Ncaja), 0) + 1 FROM CAJA.Apertura_Caja
    INSERT INTO CAJA.Apertura_Caja (Idempresa, Ncaja, Fecha, Monto, Usuario, Status)
    VALUES (@Idempresa, @n, GETDATE(), @Monto, @Usuario, 1)
END
GO

-- Closes register opening @ncaja: the day's payments and withdrawals are recorded on it.
CREATE PROCEDURE CAJA.CierreCajaDiario @ncaja int, @Usuario int
AS
BEGIN
    DECLARE @fecha datetime, @ventas decimal(18,2), @retiros decimal(18,2)
    SELECT @fecha = Fecha FROM CAJA.Apertura_Caja WHERE Ncaja = @ncaja
    SELECT @ventas = ISNULL(SUM(Value_Payment), 0) FROM dbo.Payment_Shipper WHERE CAST(DatePayment AS date) = CAST(@fecha AS date)
    SELECT @retiros = ISNULL(SUM(Monto), 0) FROM CAJA.Retiros_Caja WHERE IdNCaja = @ncaja
    UPDATE CAJA.Apertura_Caja SET Status = 0, FechaCierre = GETDATE(), UsuarioCierre = @Usuario,
           TotalVentas = @ventas, TotalRetiros = @retiros
    WHERE Ncaja = @ncaja AND Status = 1
END
GO

-- ==== Report data for Form_ContainerReports, one procedure per report name ====
-- Closing of register opening @ncaja: the opening amount, the payments of its day and its withdrawals.
CREATE PROCEDURE dbo.SP_Cierre @ncaja int
AS
BEGIN
    SET NOCOUNT ON
    SELECT Caja = AC.Ncaja, Apertura = AC.Fecha, Cierre = AC.FechaCierre,
           Estado = CASE WHEN AC.Status = 1 THEN 'Abierto' ELSE 'Cerrado' END,
           Usuario = RTRIM(E.Name + ' ' + ISNULL(E.LastName, '')), M.Concepto, M.Detalle, M.Monto
    FROM CAJA.Apertura_Caja AC
    JOIN (SELECT Orden = 1, Ncaja, Concepto = 'Apertura', Detalle = 'Monto inicial', Monto = Monto FROM CAJA.Apertura_Caja
          UNION ALL
          SELECT 2, A.Ncaja, 'Venta', 'Factura ' + CAST(P.N_shipper AS varchar(20)) + ' ' + ISNULL(P.Type_Payment, ''), P.Value_Payment
          FROM dbo.Payment_Shipper P JOIN CAJA.Apertura_Caja A ON CAST(P.DatePayment AS date) = CAST(A.Fecha AS date)
          UNION ALL
          SELECT 3, IdNCaja, 'Retiro', Descripcion, -Monto FROM CAJA.Retiros_Caja) M ON M.Ncaja = AC.Ncaja
    LEFT JOIN dbo.Employe E ON E.Cod_Empleoye = AC.Usuario
    WHERE AC.Ncaja = @ncaja
    ORDER BY M.Orden
END
GO
-- Lines of transfer order @Norden.
CREATE PROCEDURE dbo.SP_OrderTransfer @Norden int
AS
BEGIN
    SET NOCOUNT ON
    SELECT Orden = T.Norden, Fecha = T.FechaOrden, Empresa = B.ShortName, T.Comentario, Codigo = T.Codigo,
           Descripcion = PD.Description, T.Cantidad, Origen = ISNULL(LO.Description, T.Origen), Destino = ISNULL(LD.Description, T.Ubicacion),
           Estado = CASE WHEN T.Status_Transfer = 0 THEN 'Pendiente' ELSE 'Completada' END
    FROM dbo.TansferenciaOrden T
    LEFT JOIN dbo.Business B ON B.ID = T.Idbusiness
    LEFT JOIN dbo.Part_Definition PD ON PD.Cod_Product = T.Codigo
    LEFT JOIN dbo.Location LO ON LO.Code = T.Origen AND LO.IDBusiness = T.IdbusinessOrigen
    LEFT JOIN dbo.Location LD ON LD.Code = T.Ubicacion AND LD.IDBusiness = T.Idbusiness
    WHERE T.Norden = @Norden
    ORDER BY T.ID
END
GO
-- Lines of return @NShipper with their amounts.
CREATE PROCEDURE dbo.SP_Devolucion @NShipper int
AS
BEGIN
    SET NOCOUNT ON
    SELECT Devolucion = D.N_Shipper, Fecha = D.Date_Shipper, Factura = D.ID_Quotation, Cliente = D.Name, Codigo = D.Serial_Product,
           Descripcion = PD.Description, Cantidad = A.Qty, Precio = CAST(A.Precio AS decimal(18,2)), Subtotal = CAST(A.Subtotal - A.DescuentoN AS decimal(18,2)),
           ISV = CAST(A.Iva AS decimal(18,2)), Total = CAST(A.Total AS decimal(18,2))
    FROM dbo.Shipper_Dev D
    JOIN dbo.Doc_Amounts A ON A.DocType = 'D' AND A.ID = D.ID
    LEFT JOIN dbo.Part_Definition PD ON PD.Cod_Product = CAST(D.Serial_Product AS varchar(50))
    WHERE D.N_Shipper = @NShipper
    ORDER BY D.ID
END
GO
-- Lines of proforma @NProforma with their amounts.
CREATE PROCEDURE dbo.SP_FProforma @NProforma int
AS
BEGIN
    SET NOCOUNT ON
    SELECT Proforma = P.N_Shipper, Fecha = P.Date_Shipper, Empresa = B.Business_Name, Cliente = P.Name, Direccion = P.Address,
           Vendedor = RTRIM(E.Name + ' ' + ISNULL(E.LastName, '')), Codigo = P.Serial_Product, Descripcion = PD.Description,
           Cantidad = A.Qty, Precio = CAST(A.Precio AS decimal(18,2)), Descuento = CAST(A.DescuentoN AS decimal(18,2)),
           Subtotal = CAST(A.Subtotal - A.DescuentoN AS decimal(18,2)), ISV = CAST(A.Iva AS decimal(18,2)), Total = CAST(A.Total AS decimal(18,2))
    FROM dbo.Shipper_Proforma P
    JOIN dbo.Doc_Amounts A ON A.DocType = 'P' AND A.ID = P.ID
    LEFT JOIN dbo.Part_Definition PD ON PD.Cod_Product = CAST(P.Serial_Product AS varchar(50))
    LEFT JOIN dbo.Business B ON B.ID = P.ID_Business
    LEFT JOIN dbo.Employe E ON E.Cod_Empleoye = P.Seller
    WHERE P.N_Shipper = @NProforma
    ORDER BY P.ID
END
GO
-- Issued invoices of company @Empresa between two dates by seller (@Todo = 1: every seller).
CREATE PROCEDURE dbo.SP_VentaXemple @Todo int, @Vendedor varchar(10), @FInicial datetime, @FFinal datetime, @Empresa int
AS
BEGIN
    SET NOCOUNT ON
    SELECT Vendedor = RTRIM(E.Name + ' ' + ISNULL(E.LastName, '')), Factura = CD.NShipper, Fecha = CD.ShipperDate, Cliente = C.Name,
           CD.TipoFactura, Subtotal = CD.Subtotal - CD.Descuento, CD.ISV, CD.Total
    FROM dbo.CierreDiario CD
    LEFT JOIN dbo.Employe E ON E.Cod_Empleoye = CD.Seller
    LEFT JOIN dbo.Cliente C ON C.ID = CD.IdClient
    WHERE (@Todo = 1 OR CAST(CD.Seller AS varchar(10)) = @Vendedor) AND CD.ID_Business = @Empresa
      AND CAST(CD.ShipperDate AS date) BETWEEN CAST(@FInicial AS date) AND CAST(@FFinal AS date)
    ORDER BY E.Name, CD.NShipper
END
GO
-- Credit invoices of company @Empresa issued between two dates that still have a balance.
CREATE PROCEDURE dbo.SP_CuentaXCobrar @FInicial datetime, @FFinal datetime, @Empresa int
AS
BEGIN
    SET NOCOUNT ON
    SELECT Factura = CD.NShipper, Fecha = CD.ShipperDate, Cliente = C.Name, CD.Total, Abono = ISNULL(P.Pagado, 0),
           Saldo = CD.Total - ISNULL(P.Pagado, 0), Dias = DATEDIFF(dd, CD.ShipperDate, GETDATE())
    FROM dbo.CierreDiario CD
    LEFT JOIN dbo.Cliente C ON C.ID = CD.IdClient
    LEFT JOIN (SELECT N_shipper, Pagado = SUM(Value_Payment) FROM dbo.Payment_Shipper GROUP BY N_shipper) P ON P.N_shipper = CD.NShipper
    WHERE CD.TipoFactura <> 'Contado' AND CD.ID_Business = @Empresa AND CD.Total - ISNULL(P.Pagado, 0) > 0
      AND CAST(CD.ShipperDate AS date) BETWEEN CAST(@FInicial AS date) AND CAST(@FFinal AS date)
    ORDER BY CD.NShipper
END
GO
-- Stock rows of company @Empresa entered between two dates, in location @Location ('00000' = all).
CREATE PROCEDURE dbo.SP_IngresoInventario @FInicial datetime, @FFinal datetime, @Empresa int, @Location varchar(10)
AS
BEGIN
    SET NOCOUNT ON
    SELECT Fecha = O.Date_Stemp, Codigo = O.Part, Descripcion = ISNULL(PD.Description, O.Description),
           Ubicacion = ISNULL(L.Description, O.Location), Existencia = O.Quantity, Usuario = O.Users
    FROM dbo.Object O
    LEFT JOIN dbo.Part_Definition PD ON PD.Cod_Product = O.Part
    LEFT JOIN dbo.Location L ON L.Code = O.Location
    WHERE O.idbusiness = @Empresa AND (@Location = '00000' OR O.Location = @Location)
      AND CAST(O.Date_Stemp AS date) BETWEEN CAST(@FInicial AS date) AND CAST(@FFinal AS date)
    ORDER BY O.Date_Stemp
END
GO
-- Wholesale prices of client @Cliente (0 = every client) in company @Empresa against cost and retail price.
CREATE PROCEDURE dbo.SP_CostoMayoreo @Empresa int, @Cliente int
AS
BEGIN
    SET NOCOUNT ON
    SELECT Cliente = C.Name, Codigo = PD.Cod_Product, Descripcion = PD.Description, Costo = PD.UNC,
           PrecioDetalle = PD.UNV, PrecioMayoreo = M.UNV, Margen = M.UNV - PD.UNC
    FROM dbo.PartClientMayoreo M
    JOIN dbo.Cliente C ON C.ID = M.idCliente
    LEFT JOIN dbo.Part_Definition PD ON PD.Cod_Product = CAST(M.Cod_Product AS varchar(50))
    WHERE M.idBusiness = @Empresa AND (@Cliente = 0 OR M.idCliente = @Cliente)
    ORDER BY C.Name, PD.Cod_Product
END
GO
-- Stock of company @Empresa by location, in @Location ('00000' = all).
CREATE PROCEDURE dbo.SP_InvXUbicacion @Empresa int, @Location varchar(10)
AS
BEGIN
    SET NOCOUNT ON
    SELECT Ubicacion = ISNULL(L.Description, O.Location), Codigo = O.Part, Descripcion = PD.Description, Existencia = SUM(O.Quantity)
    FROM dbo.Object O
    LEFT JOIN dbo.Part_Definition PD ON PD.Cod_Product = O.Part
    LEFT JOIN dbo.Location L ON L.Code = O.Location
    WHERE O.Quantity > 0 AND O.idbusiness = @Empresa AND (@Location = '00000' OR O.Location = @Location)
    GROUP BY ISNULL(L.Description, O.Location), O.Part, PD.Description
    ORDER BY 1, 2
END
GO

-- First-run rows
INSERT INTO dbo.Business (ShortName, Business_Name, Address, City, Email, Phone, RTN, Layout, Path_Imagen, Status)
VALUES ('MIBENIA', 'MIBENIA', '', 'Tegucigalpa', '', '', '', 'La factura es beneficio de todos, exíjala.', '', 1)
INSERT INTO dbo.Parameters (SerialM, Cod_Client, N_Quotation, N_Shipper, Cod_Empleoye, Purchase_Code, ID_Delivery, IDBussines, N_Credito, N_Debito, DescuentoMayorEdad)
VALUES (1, 1, 201601, 2016001, 2016001, 2020001, 2016001, 1, 1, 1, 0)
INSERT INTO dbo.Type_Payment (ID, Descripcion) VALUES (1, 'Efectivo')
INSERT INTO dbo.Type_Payment (ID, Descripcion) VALUES (2, 'Crédito')
INSERT INTO dbo.Type_Payment (ID, Descripcion) VALUES (3, 'Tarjeta Crédito/Débito')
INSERT INTO dbo.Type_Payment (ID, Descripcion) VALUES (4, 'Cheque')
INSERT INTO dbo.Type_Payment (ID, Descripcion) VALUES (5, 'Depósito/Transferencia Electrónica')
INSERT INTO dbo.Employe (Cod_Empleoye, Name, LastName, Date_Register, Status) VALUES (1, 'Administrador', '', GETDATE(), 0)
INSERT INTO dbo.Users (Users, Password, NextChangePaswords, Status, IsFirtsTime)
VALUES ('1', '8C6976E5B5410415BDE908BD4DEE15DFB167A9C873FC4BB8A81F6F2AB448A918', DATEADD(year, 10, GETDATE()), 0, 0)
INSERT INTO dbo.AccesoEmpresa (Users, IdBusiness, Activo) VALUES ('1', 1, 1)
INSERT INTO dbo.Roles (Roles) VALUES ('Administrador')
GO

-- ==== Menu options (Menu_Acceso) and the administrator's grants (Rol_a_Menu_Acceso) ====
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (1, 'Seguridad', 0)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (100, 'Usuarios', 1)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (101, 'Roles y Accesos', 1)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (102, 'Cambiar Clave', 1)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (2, 'Empresa', 0)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (103, 'Empresas', 2)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (104, 'Informacion CAI', 2)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (105, 'Parametros', 2)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (106, 'Ciudades', 2)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (107, 'Ubicaciones', 2)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (108, 'Familias', 2)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (3, 'Clientes', 0)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (109, 'Clientes', 3)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (4, 'Proveedores', 0)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (110, 'Proveedores', 4)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (5, 'Inventario', 0)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (111, 'Productos', 5)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (112, 'Ver Inventario', 5)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (113, 'Ajustar Inventario', 5)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (114, 'Cambiar Inventario', 5)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (115, 'Generar Kits', 5)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (116, 'Recibir Productos', 5)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (117, 'Precios Mayoristas', 5)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (6, 'Compras', 0)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (118, 'Ordenes de Compra', 6)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (119, 'Comprobante de Entrega', 6)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (120, 'Comprobantes por Factura', 6)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (121, 'Cotizaciones de Proveedor', 6)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (122, 'Envios', 6)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (7, 'Ventas', 0)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (123, 'Cotizaciones', 7)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (124, 'Facturas', 7)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (125, 'Facturas Anuladas', 7)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (126, 'Devoluciones', 7)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (127, 'Proformas', 7)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (128, 'Cotizacion Rapida', 7)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (129, 'Facturacion Directa', 7)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (130, 'Registro de Caja', 7)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (131, 'Consulta de Anuladas', 7)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (8, 'Caja', 0)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (132, 'Caja', 8)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (133, 'Historico de Cierres', 8)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (9, 'Transferencias', 0)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (134, 'Ordenes de Transferencia', 9)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (135, 'Transferencias Pendientes', 9)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (136, 'Completar Transferencias', 9)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (10, 'Reportes', 0)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (137, 'Top Ventas', 10)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (138, 'Costo Detalle', 10)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (139, 'Ingreso de Inventario', 10)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (140, 'Ventas por Cliente', 10)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (141, 'Catalogo', 10)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (142, 'Ventas por Empleado', 10)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (143, 'Cuentas por Cobrar', 10)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (144, 'Ventas al Contado', 10)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (145, 'Venta Semanal', 10)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (146, 'Lista de Precios', 10)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (147, 'Inventario por Ubicacion', 10)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (148, 'Costo Mayoreo', 10)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (149, 'Factura Contable', 10)
INSERT INTO dbo.Menu_Acceso (idnumber, Nombre_Amigable, Opcion) VALUES (150, 'Ventas por Producto', 10)
INSERT INTO dbo.Rol_a_Menu_Acceso (idRol, idMenu, Users) SELECT 1, idnumber, 1 FROM dbo.Menu_Acceso
GO
