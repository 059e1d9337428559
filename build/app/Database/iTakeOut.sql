-- iTakeOut online-ordering database (Initial Catalog=iTakeOut, the iTakeOutConnectionString setting):
-- the tables and columns onlineOrderingDAOImpl reads and writes there.

CREATE TABLE [orders] (
    [orderID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [storeID] int NULL,
    [customerID] int NULL,
    [t_localCustomerID] int NULL,
    [t_isProcessedInStore] int NULL,
    [t_confirmed] int NULL,
    [t_pickupOrDelivery] int NULL,
    [t_eta] nvarchar(255) NULL,
    [t_firstname] nvarchar(255) NULL,
    [t_lastname] nvarchar(255) NULL,
    [t_email] nvarchar(255) NULL,
    [t_mobile] nvarchar(255) NULL,
    [t_company] nvarchar(255) NULL,
    [t_line1] nvarchar(255) NULL,
    [t_line2] nvarchar(255) NULL,
    [t_suburb] nvarchar(255) NULL,
    [t_notes] nvarchar(max) NULL,
    [t_paid] nvarchar(50) NULL,
    [t_subTotal] float NULL,
    [t_delivery] float NULL,
    [t_total] float NULL,
    [t_discount] float NULL,
    [t_delivery_year] int NULL,
    [t_delivery_month] int NULL,
    [t_delivery_day] int NULL,
    [t_delivery_hour] int NULL,
    [t_delivery_minute] int NULL,
    [t_order_year] int NULL,
    [t_order_month] int NULL,
    [t_order_day] int NULL,
    [t_order_hour] int NULL,
    [t_order_minute] int NULL
);

CREATE TABLE [orderItems] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [orderID] int NULL,
    [t_productID] int NULL,
    [t_qty] int NULL,
    [t_product] nvarchar(255) NULL,
    [t_productPrice] float NULL,
    [t_productExtras] nvarchar(max) NULL,
    [t_productExtrasPrice] float NULL
);

CREATE TABLE [products] (
    [productID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_printer0] int NULL,
    [t_printer1] int NULL,
    [t_printer2] int NULL,
    [t_printer3] int NULL,
    [t_printer4] int NULL,
    [t_printer5] int NULL,
    [t_printer6] int NULL,
    [t_printer7] int NULL,
    [t_printer8] int NULL
);

CREATE TABLE [customerAccounts] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_customerID] int NULL,
    [t_storeID] int NULL,
    [t_localCustomerID] int NULL,
    [t_account] float NULL,
    [t_show] int NULL
);
