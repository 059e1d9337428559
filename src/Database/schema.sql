-- JALRATIX restaurant database (Initial Catalog=JALRATIX): every table and column the program's SQL uses.

CREATE TABLE [appendItems] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_color] int NULL,
    [t_cost] float NULL,
    [t_item] nvarchar(255) NULL,
    [t_show] int NULL
);

CREATE TABLE [awayLogs] (
    [t_date] datetime NULL,
    [t_message] nvarchar(max) NULL,
    [t_staff] nvarchar(255) NULL,
    [t_table] nvarchar(255) NULL
);

CREATE TABLE [billPrintLog] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [datePrinted] datetime NULL,
    [tableName] nvarchar(255) NULL
);

CREATE TABLE [customerLoyalty] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_charge] float NULL,
    [t_charge_how] nvarchar(255) NULL,
    [t_customerID] int NULL,
    [t_date] datetime NULL,
    [t_invoice] int NULL,
    [t_till] nvarchar(255) NULL,
    [t_total] float NULL,
    [t_user] int NULL
);

CREATE TABLE [customers] (
    [t_customerID] int IDENTITY(1002,1) NOT NULL PRIMARY KEY,
    [t_account] float NULL,
    [t_add1_1] nvarchar(255) NULL,
    [t_add2_1] nvarchar(255) NULL,
    [t_add3_1] nvarchar(255) NULL,
    [t_city_1] nvarchar(255) NULL,
    [t_company] nvarchar(255) NULL,
    [t_country_1] nvarchar(255) NULL,
    [t_date] datetime NULL,
    [t_day] int NULL,
    [t_email] nvarchar(255) NULL,
    [t_loyaltyDiscount] float NULL,
    [t_loyaltyID] int NULL,
    [t_mobile] nvarchar(255) NULL,
    [t_month] int NULL,
    [t_name] nvarchar(255) NULL,
    [t_phone] nvarchar(255) NULL,
    [t_postcode_1] nvarchar(255) NULL,
    [t_region_1] nvarchar(255) NULL,
    [t_salut] nvarchar(255) NULL,
    [t_show] int NULL,
    [t_surname] nvarchar(255) NULL,
    [t_year] int NULL
);

CREATE TABLE [deletedOrders] (
    [orderID] int NULL,
    [t_date] datetime NULL,
    [t_notes] nvarchar(max) NULL,
    [t_staff] nvarchar(255) NULL,
    [t_staffName] nvarchar(255) NULL
);

CREATE TABLE [deliveryAddress] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_postcode] nvarchar(255) NULL,
    [t_street] nvarchar(255) NULL,
    [t_suburb] nvarchar(255) NULL
);

CREATE TABLE [docketOffers] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [isEnabled] int NULL,
    [t_expiry] int NULL,
    [t_message] nvarchar(max) NULL,
    [t_value] float NULL
);

CREATE TABLE [errors] (
    [isAdded] int NULL,
    [t_error] nvarchar(max) NULL
);

CREATE TABLE [errorsNew] (
    [t_date] datetime NULL,
    [t_error] nvarchar(max) NULL
);

CREATE TABLE [floorMap] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_level] int NULL DEFAULT ((1)),
    [t_style] int NULL DEFAULT ((0)),
    [tableNumber] int NULL,
    [theX] int NULL,
    [theY] int NULL
);

CREATE TABLE [floorMapDetails] (
    [t_level] int NULL,
    [t_style] int NULL,
    [tableNumber] int NULL,
    [theID] int NULL,
    [theX] int NULL,
    [theY] int NULL
);

CREATE TABLE [floorMapName] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_nickname] nvarchar(255) NULL
);

CREATE TABLE [giftVouchers] (
    [t_staffID] int NULL,
    [t_charge_how] nvarchar(255) NULL,
    [t_date] datetime NULL,
    [t_name] nvarchar(255) NULL,
    [t_show] int NULL,
    [t_till] nvarchar(255) NULL,
    [t_value] float NULL,
    [t_voucherID] nvarchar(255) NULL
);

CREATE TABLE [happyHour] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_12] int NULL,
    [t_12_half] int NULL,
    [t_13] int NULL,
    [t_13_half] int NULL,
    [t_14] int NULL,
    [t_14_half] int NULL,
    [t_15] int NULL,
    [t_15_half] int NULL,
    [t_16] int NULL,
    [t_16_half] int NULL,
    [t_17] int NULL,
    [t_17_half] int NULL,
    [t_18] int NULL,
    [t_18_half] int NULL,
    [t_19] int NULL,
    [t_day] int NULL
);
-- The happy-hour grid's seven days, which Settings only updates (by t_day: 1 Monday .. 7 Sunday); the till
-- reads them by ID in DayOfWeek order, so Sunday's row comes first.
INSERT INTO [happyHour] ([t_day]) VALUES (7), (1), (2), (3), (4), (5), (6);

CREATE TABLE [keys] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [simplyKey] nvarchar(255) NULL,
    [theKey] nvarchar(255) NULL
);

CREATE TABLE [kitchenDisplay] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [dateNow] datetime NULL,
    [dateSent] nvarchar(255) NULL,
    [orderID] int NULL,
    [orderItems] nvarchar(max) NULL,
    [staffName] nvarchar(255) NULL,
    [t_dateDeleted] datetime NULL,
    [t_monitor] nvarchar(255) NULL,
    [tableName] nvarchar(255) NULL
);

CREATE TABLE [onlineBooking] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_10] int NULL,
    [t_10_half] int NULL,
    [t_11] int NULL,
    [t_11_half] int NULL,
    [t_12] int NULL,
    [t_12_half] int NULL,
    [t_13] int NULL,
    [t_13_half] int NULL,
    [t_14] int NULL,
    [t_14_half] int NULL,
    [t_15] int NULL,
    [t_15_half] int NULL,
    [t_16] int NULL,
    [t_16_half] int NULL,
    [t_17] int NULL,
    [t_17_half] int NULL,
    [t_18] int NULL,
    [t_18_half] int NULL,
    [t_19] int NULL,
    [t_19_half] int NULL,
    [t_20] int NULL,
    [t_20_half] int NULL,
    [t_21] int NULL,
    [t_21_half] int NULL,
    [t_22] int NULL,
    [t_22_half] int NULL,
    [t_23] int NULL,
    [t_23_half] int NULL,
    [t_7] int NULL,
    [t_7_half] int NULL,
    [t_8] int NULL,
    [t_8_half] int NULL,
    [t_9] int NULL,
    [t_9_half] int NULL,
    [t_covers] nvarchar(255) NULL,
    [t_message] nvarchar(max) NULL,
    [t_session] nvarchar(255) NULL
);
-- The online reservation app's sessions, which its screen only updates (by ID): three, unnamed until set.
INSERT INTO [onlineBooking] ([t_session], [t_covers], [t_message]) VALUES ('', 0, ''), ('', 0, ''), ('', 0, '');

CREATE TABLE [onlineBookingBlock] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [sessionName] nvarchar(255) NULL,
    [t_day] int NULL,
    [t_month] int NULL,
    [t_year] int NULL
);

CREATE TABLE [onlineOrderItems] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [onlineOrderID] int NULL,
    [t_printer0] int NULL,
    [t_printer1] int NULL,
    [t_printer2] int NULL,
    [t_printer3] int NULL,
    [t_printer4] int NULL,
    [t_printer5] int NULL,
    [t_printer6] int NULL,
    [t_printer7] int NULL,
    [t_printer8] int NULL,
    [t_product] nvarchar(255) NULL,
    [t_productExtras] nvarchar(max) NULL,
    [t_productExtrasPrice] float NULL,
    [t_productID] int NULL,
    [t_productPrice] float NULL,
    [t_qty] float NULL
);

CREATE TABLE [onlineOrders] (
    [customerID] int NULL,
    [localDate] datetime NULL,
    [onlineDate] datetime NULL,
    [onlineOrderID] int NULL,
    [t_company] nvarchar(255) NULL,
    [t_delivery] float NULL,
    [t_delivery_day] int NULL,
    [t_delivery_hour] int NULL,
    [t_delivery_minute] int NULL,
    [t_delivery_month] int NULL,
    [t_delivery_year] int NULL,
    [t_discount] float NULL,
    [t_email] nvarchar(255) NULL,
    [t_eta] nvarchar(255) NULL,
    [t_firstname] nvarchar(255) NULL,
    [t_isProcessed] int NULL,
    [t_isProcessedInStore] int NULL,
    [t_lastname] nvarchar(255) NULL,
    [t_line1] nvarchar(255) NULL,
    [t_line2] nvarchar(255) NULL,
    [t_localCustomerID] int NULL,
    [t_mobile] nvarchar(255) NULL,
    [t_notes] nvarchar(max) NULL,
    [t_paid] nvarchar(50) NULL,
    [t_pickupOrDelivery] int NULL,
    [t_subTotal] float NULL,
    [t_suburb] nvarchar(255) NULL,
    [t_total] float NULL
);

CREATE TABLE [options] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [alwaysPrint] int NULL,
    [customerDisplay] int NULL,
    [isPCEftpos] int NULL,
    [isTyro] int NULL,
    [outOfStockReminder] int NULL,
    [PopulateCart] int NULL,
    [printer] int NULL,
    [reLogout] int NULL,
    [staffDiscountNote] int NULL,
    [stockReminder] int NULL,
    [t_isTakeOut] int NULL,
    [t_pass] nvarchar(255) NULL
);

CREATE TABLE [orderItems] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_amta] float NULL,
    [t_copr] float NULL,
    [t_dsca] nvarchar(255) NULL,
    [t_orderID] int NULL,
    [t_productID] int NULL,
    [t_qana] float NULL,
    [t_tax] float NULL
);

CREATE TABLE [orderItemsDisplay] (
    [t_item] nvarchar(255) NULL,
    [t_monitor] nvarchar(255) NULL,
    [t_orderID] int NULL,
    [t_qty] float NULL
);

CREATE TABLE [orderItemsTemp] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [P1] int NULL,
    [P10] int NULL,
    [P11] int NULL,
    [P12] int NULL,
    [P13] int NULL,
    [P14] int NULL,
    [P15] int NULL,
    [P16] int NULL,
    [P17] int NULL,
    [P18] int NULL,
    [P19] int NULL,
    [P2] int NULL,
    [P20] int NULL,
    [P3] int NULL,
    [P4] int NULL,
    [P5] int NULL,
    [P6] int NULL,
    [P7] int NULL,
    [P8] int NULL,
    [P9] int NULL,
    [t_amta] float NULL,
    [t_copr] float NULL,
    [t_dsca] nvarchar(255) NULL,
    [t_orderID] int NULL,
    [t_productID] int NULL,
    [t_qana] float NULL,
    [t_tax] float NULL
);

-- NOTE: isPrinted/tableName seen next to orders are derived aliases (billPrintLog / CAST(t_orderNotes)).
CREATE TABLE [orders] (
    [t_orderID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [isPrinted] int NULL,
    [fromMobile] int NULL,
    [numberOfPeople] int NULL,
    [t_change] float NULL,
    [t_customer] nvarchar(255) NULL,
    [t_customerID] int NULL,
    [t_date] datetime NULL,
    [t_deliveredTo1] nvarchar(255) NULL,
    [t_deliveredTo2] nvarchar(255) NULL,
    [t_deliveredTo3] nvarchar(255) NULL,
    [t_discount] float NULL,
    [t_discount_note] nvarchar(255) NULL,
    [t_driver] int NULL,
    [t_given] float NULL,
    [t_gst] float NULL,
    [t_orderNotes] nvarchar(max) NULL,
    [t_orderTotal] float NULL,
    [t_show] int NULL,
    [t_soldTo1] nvarchar(255) NULL,
    [t_soldTo2] nvarchar(255) NULL,
    [t_soldTo3] nvarchar(255) NULL,
    [t_staff] nvarchar(255) NULL,
    [t_staffString] nvarchar(255) NULL
);

CREATE TABLE [ordersTraining] ( 
    [t_orderID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);

CREATE TABLE [otherSettings] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_cash_drawer] int NULL,
    [t_downstairs] nvarchar(255) NULL,
    [t_font] int NULL,
    [t_inside] nvarchar(255) NULL,
    [t_orderOrTakeaway] int NULL,
    [t_outside] nvarchar(255) NULL,
    [t_page_1] nvarchar(255) NULL,
    [t_page_2] nvarchar(255) NULL,
    [t_page_3] nvarchar(255) NULL,
    [t_page_4] nvarchar(255) NULL,
    [t_upstairs] nvarchar(255) NULL
);

CREATE TABLE [partialPay] (
    [t_date] datetime NULL,
    [t_orderItemID] int NULL,
    [t_paidBy] float NULL,
    [t_show] int NULL,
    [t_staffID] int NULL
);

CREATE TABLE [payments] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [cashDrawer] nvarchar(50) NOT NULL DEFAULT (N''),
    [paidBy] int NOT NULL DEFAULT ((0)),
    [t_datePaid] datetime NULL,
    [t_orderID] int NULL,
    [t_paid] float NULL,
    [t_paymentMethod] nvarchar(255) NULL,
    [t_voucherID] nvarchar(255) NULL
);

CREATE TABLE [pizzaAdditional] (
    [productID] int NULL,
    [t_item] nvarchar(255) NULL,
    [t_itemCost] float NULL
);

CREATE TABLE [pizzaBase] (
    [productID] int NULL,
    [t_item] nvarchar(255) NULL,
    [t_itemCost] float NULL
);

CREATE TABLE [pizzaCondiments] (
    [productID] int NULL,
    [t_item] nvarchar(255) NULL,
    [t_itemCost] float NULL
);

CREATE TABLE [pizzaSize] (
    [productID] int NULL,
    [t_item] nvarchar(255) NULL,
    [t_itemCost] float NULL
);

CREATE TABLE [pizzaToppings] (
    [productID] int NULL,
    [t_item] nvarchar(255) NULL,
    [t_itemCost] float NULL
);

CREATE TABLE [printerNames] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [isDisplay] int NULL,
    [printerID] int NULL,
    [t_name] nvarchar(255) NULL
);

CREATE TABLE [productCustom] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [productID] int NULL,
    [t_item] nvarchar(255) NULL,
    [t_itemCost] float NULL
);

CREATE TABLE [productOptions] (
    [productID] int NULL,
    [t_item] nvarchar(255) NULL,
    [t_itemExtra] float NULL,
    [t_type] nvarchar(255) NULL,
    [t_typeDescription] nvarchar(255) NULL
);

CREATE TABLE [products] (
    [t_productID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [doNotDiscount] float NULL,
    [isPizza] int NULL,
    [lastUpdate] datetime NULL,
    [t_barcode] nvarchar(255) NULL,
    [t_category] nvarchar(255) NULL,
    [t_date] datetime NULL,
    [t_ExTax_c] float NULL,
    [t_ExTax_h] float NULL,
    [t_ExTax_s] float NULL,
    [t_ExTax_takeouts] float NULL,
    [t_half] float NULL,
    [t_ignoreStock] float NULL,
    [t_IncTax_c] float NULL,
    [t_IncTax_h] float NULL,
    [t_IncTax_hh] float NULL,
    [t_IncTax_s] float NULL,
    [t_IncTax_takeouts] float NULL,
    [t_initial_weight] float NULL,
    [t_itemCategory] int NULL,
    [t_line1] nvarchar(255) NULL,
    [t_line2] nvarchar(255) NULL,
    [t_location] nvarchar(255) NULL,
    [t_notify] int NULL,
    [t_picture] nvarchar(255) NULL,
    [t_popupID] int NULL,
    [t_product] nvarchar(255) NULL,
    [t_product_invoice] nvarchar(255) NULL,
    [t_product_long] nvarchar(255) NULL,
    [t_scale] int NULL,
    [t_sentToPrinter] nvarchar(50) NULL,
    [t_sentToPrinter_a] nvarchar(50) NULL,
    [t_sentToPrinter_b] nvarchar(50) NULL,
    [t_sentToPrinter_c] nvarchar(50) NULL,
    [t_sentToPrinter_d] nvarchar(50) NULL,
    [t_sentToPrinter_e] nvarchar(50) NULL,
    [t_sentToPrinterBar] nvarchar(50) NULL,
    [t_sentToPrinterPizza] nvarchar(50) NULL,
    [t_show] int NULL,
    [t_stock] float NULL,
    [t_supplier] nvarchar(255) NULL,
    [t_Tax_c] float NULL,
    [t_Tax_h] float NULL,
    [t_Tax_s] float NULL,
    [t_Tax_takeouts] float NULL
);

CREATE TABLE [productSizes] (
    [productID] int NULL,
    [t_price] float NULL,
    [t_size] nvarchar(255) NULL
);

CREATE TABLE [promotionLogs] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_customerID] int NULL,
    [t_date] datetime NULL,
    [t_item] nvarchar(255) NULL,
    [t_promotionID] int NULL,
    [t_user] int NULL
);

CREATE TABLE [promotions] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_category] nvarchar(255) NULL,
    [t_date] datetime NULL,
    [t_every] int NULL,
    [t_show] int NULL,
    [t_user] int NULL
);

CREATE TABLE [quickCategories] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [category] nvarchar(255) NULL,
    [t_show] int NULL
);

CREATE TABLE [quickProducts] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [productID_1] int NULL,
    [description_1] nvarchar(255) NULL,
    [picture_1] nvarchar(255) NULL,
    [color_1] nvarchar(50) NULL,
    [t_show_1] int NULL,
    [productID_2] int NULL,
    [description_2] nvarchar(255) NULL,
    [picture_2] nvarchar(255) NULL,
    [color_2] nvarchar(50) NULL,
    [t_show_2] int NULL,
    [productID_3] int NULL,
    [description_3] nvarchar(255) NULL,
    [picture_3] nvarchar(255) NULL,
    [color_3] nvarchar(50) NULL,
    [t_show_3] int NULL,
    [productID_4] int NULL,
    [description_4] nvarchar(255) NULL,
    [picture_4] nvarchar(255) NULL,
    [color_4] nvarchar(50) NULL,
    [t_show_4] int NULL,
    [productID_5] int NULL,
    [description_5] nvarchar(255) NULL,
    [picture_5] nvarchar(255) NULL,
    [color_5] nvarchar(50) NULL,
    [t_show_5] int NULL,
    [productID_6] int NULL,
    [description_6] nvarchar(255) NULL,
    [picture_6] nvarchar(255) NULL,
    [color_6] nvarchar(50) NULL,
    [t_show_6] int NULL,
    [productID_7] int NULL,
    [description_7] nvarchar(255) NULL,
    [picture_7] nvarchar(255) NULL,
    [color_7] nvarchar(50) NULL,
    [t_show_7] int NULL,
    [productID_8] int NULL,
    [description_8] nvarchar(255) NULL,
    [picture_8] nvarchar(255) NULL,
    [color_8] nvarchar(50) NULL,
    [t_show_8] int NULL,
    [productID_9] int NULL,
    [description_9] nvarchar(255) NULL,
    [picture_9] nvarchar(255) NULL,
    [color_9] nvarchar(50) NULL,
    [t_show_9] int NULL,
    [productID_10] int NULL,
    [description_10] nvarchar(255) NULL,
    [picture_10] nvarchar(255) NULL,
    [color_10] nvarchar(50) NULL,
    [t_show_10] int NULL,
    [productID_11] int NULL,
    [description_11] nvarchar(255) NULL,
    [picture_11] nvarchar(255) NULL,
    [color_11] nvarchar(50) NULL,
    [t_show_11] int NULL,
    [productID_12] int NULL,
    [description_12] nvarchar(255) NULL,
    [picture_12] nvarchar(255) NULL,
    [color_12] nvarchar(50) NULL,
    [t_show_12] int NULL,
    [productID_13] int NULL,
    [description_13] nvarchar(255) NULL,
    [picture_13] nvarchar(255) NULL,
    [color_13] nvarchar(50) NULL,
    [t_show_13] int NULL,
    [productID_14] int NULL,
    [description_14] nvarchar(255) NULL,
    [picture_14] nvarchar(255) NULL,
    [color_14] nvarchar(50) NULL,
    [t_show_14] int NULL,
    [productID_15] int NULL,
    [description_15] nvarchar(255) NULL,
    [picture_15] nvarchar(255) NULL,
    [color_15] nvarchar(50) NULL,
    [t_show_15] int NULL,
    [productID_16] int NULL,
    [description_16] nvarchar(255) NULL,
    [picture_16] nvarchar(255) NULL,
    [color_16] nvarchar(50) NULL,
    [t_show_16] int NULL,
    [productID_17] int NULL,
    [description_17] nvarchar(255) NULL,
    [picture_17] nvarchar(255) NULL,
    [color_17] nvarchar(50) NULL,
    [t_show_17] int NULL,
    [productID_18] int NULL,
    [description_18] nvarchar(255) NULL,
    [picture_18] nvarchar(255) NULL,
    [color_18] nvarchar(50) NULL,
    [t_show_18] int NULL,
    [productID_19] int NULL,
    [description_19] nvarchar(255) NULL,
    [picture_19] nvarchar(255) NULL,
    [color_19] nvarchar(50) NULL,
    [t_show_19] int NULL,
    [productID_20] int NULL,
    [description_20] nvarchar(255) NULL,
    [picture_20] nvarchar(255) NULL,
    [color_20] nvarchar(50) NULL,
    [t_show_20] int NULL,
    [productID_21] int NULL,
    [description_21] nvarchar(255) NULL,
    [picture_21] nvarchar(255) NULL,
    [color_21] nvarchar(50) NULL,
    [t_show_21] int NULL,
    [productID_22] int NULL,
    [description_22] nvarchar(255) NULL,
    [picture_22] nvarchar(255) NULL,
    [color_22] nvarchar(50) NULL,
    [t_show_22] int NULL,
    [productID_23] int NULL,
    [description_23] nvarchar(255) NULL,
    [picture_23] nvarchar(255) NULL,
    [color_23] nvarchar(50) NULL,
    [t_show_23] int NULL,
    [productID_24] int NULL,
    [description_24] nvarchar(255) NULL,
    [picture_24] nvarchar(255) NULL,
    [color_24] nvarchar(50) NULL,
    [t_show_24] int NULL
);

CREATE TABLE [reprintInvoices] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_invoice] int NULL,
    [tableID] int NULL
);

CREATE TABLE [reprintTable] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_count] int NULL,
    [t_date] datetime NULL,
    [t_staff] nvarchar(255) NULL,
    [t_staffName] nvarchar(255) NULL,
    [t_table] nvarchar(255) NULL
);

CREATE TABLE [reservationContacts] (
    [reservationID] int NULL,
    [t_contact] nvarchar(255) NULL,
    [t_covers] nvarchar(255) NULL,
    [t_email] nvarchar(255) NULL,
    [t_name] nvarchar(255) NULL
);

CREATE TABLE [reservations] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [isOnline] int NULL,
    [t_date] datetime NULL,
    [t_day] int NULL,
    [t_duration] float NULL,
    [t_isArrived] int NULL DEFAULT ((0)),
    [t_isSeated] int NULL,
    [t_kitchenNotes] nvarchar(max) NULL,
    [t_month] int NULL,
    [t_notes] nvarchar(max) NULL,
    [t_show] int NULL,
    [t_staffID] int NULL,
    [t_year] int NULL,
    [tableID] int NULL
);

CREATE TABLE [reservationTime] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [reservationID] int NULL,
    [t_0] int NULL,
    [t_0_half] int NULL,
    [t_1] int NULL,
    [t_1_half] int NULL,
    [t_2] int NULL,
    [t_2_half] int NULL,
    [t_3] int NULL,
    [t_3_half] int NULL,
    [t_4] int NULL,
    [t_4_half] int NULL,
    [t_5] int NULL,
    [t_5_half] int NULL,
    [t_6] int NULL,
    [t_6_half] int NULL,
    [t_10] int NULL,
    [t_10_half] int NULL,
    [t_11] int NULL,
    [t_11_half] int NULL,
    [t_12] int NULL,
    [t_12_half] int NULL,
    [t_13] int NULL,
    [t_13_half] int NULL,
    [t_14] int NULL,
    [t_14_half] int NULL,
    [t_15] int NULL,
    [t_15_half] int NULL,
    [t_16] int NULL,
    [t_16_half] int NULL,
    [t_17] int NULL,
    [t_17_half] int NULL,
    [t_18] int NULL,
    [t_18_half] int NULL,
    [t_19] int NULL,
    [t_19_half] int NULL,
    [t_20] int NULL,
    [t_20_half] int NULL,
    [t_21] int NULL,
    [t_21_half] int NULL,
    [t_22] int NULL,
    [t_22_half] int NULL,
    [t_23] int NULL,
    [t_23_half] int NULL,
    [t_7] int NULL,
    [t_7_half] int NULL,
    [t_8] int NULL,
    [t_8_half] int NULL,
    [t_9] int NULL,
    [t_9_half] int NULL
);

CREATE TABLE [roster] (
    [fromTime] int NULL,
    [t_date] datetime NULL,
    [t_staffID] int NULL,
    [toTime] int NULL
);

CREATE TABLE [scale] (
    [isActive] int NULL,
    [t_baudRate] int NULL,
    [t_dataBits] int NULL,
    [t_parity] int NULL,
    [t_portName] nvarchar(255) NULL,
    [t_readTimeout] int NULL,
    [t_stopBits] int NULL,
    [t_writeTimeout] int NULL
);
-- The scale's settings, which Settings only updates.
INSERT INTO [scale] ([isActive]) VALUES (0);

CREATE TABLE [simplyTouch] (
    [posType] int NULL,
    [t_abn] nvarchar(255) NULL,
    [t_address] nvarchar(255) NULL,
    [t_businessName] nvarchar(255) NULL,
    [t_phone] nvarchar(255) NULL,
    [t_school] nvarchar(255) NULL
);

CREATE TABLE [staff] (
    [t_staffID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_admin] int NULL,
    [t_cat] int NULL,
    [t_cat_2] int NULL,
    [t_date] datetime NULL,
    [t_day] int NULL,
    [t_default] int NULL,
    [t_from] int NULL,
    [t_from_2] int NULL,
    [t_genius] int NULL,
    [t_month] int NULL,
    [t_name] nvarchar(255) NULL,
    [t_pass] nvarchar(255) NULL,
    [t_phone] nvarchar(255) NULL,
    [t_position] nvarchar(255) NULL,
    [t_priority] int NULL,
    [t_show] int NULL DEFAULT ((1)),
    [t_sub_cat] int NULL,
    [t_sub_cat_2] int NULL,
    [t_until] int NULL,
    [t_until_2] int NULL,
    [t_wages] float NULL,
    [t_year] int NULL
);

CREATE TABLE [staffClockInOut] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_date] datetime NULL,
    [t_in_out] int NULL,
    [t_staffID] int NULL,
    [t_staffName] nvarchar(255) NULL
);

CREATE TABLE [staffWages] (
    [staffID] int NULL,
    [t_level] int NULL,
    [t_wage] float NULL
);

CREATE TABLE [tableRename] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [tableName] nvarchar(255) NULL,
    [tableNumber] int NULL
);

CREATE TABLE [tapDetails] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_date] datetime NULL,
    [tableNumber] int NULL,
    [tapName] nvarchar(255) NULL,
    [tapNumber] int NULL
);

CREATE TABLE [till] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_date] datetime NULL,
    [t_orderID] int NULL,
    [t_paymentID] int NULL,
    [t_till] nvarchar(255) NULL
);

CREATE TABLE [tillExpenses] (
    [t_date] datetime NULL,
    [t_notes] nvarchar(max) NULL,
    [t_staff] nvarchar(255) NULL,
    [t_till] nvarchar(255) NULL,
    [t_total] float NULL,
    [t_wages] float NULL
);

CREATE TABLE [tillHistory] (
    [staffID] int NULL,
    [staffName] nvarchar(255) NULL,
    [t_date] datetime NULL,
    [t_reason] nvarchar(255) NULL,
    [t_till] nvarchar(255) NULL
);

CREATE TABLE [tillReportPrintLog] (
    [t_date] datetime NULL,
    [t_staff] nvarchar(255) NULL,
    [t_staffID] int NULL,
    [t_till] nvarchar(255) NULL
);

CREATE TABLE [tips] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_cash_drawer] nvarchar(50) NULL,
    [t_orderID] int NULL,
    [t_tip] float NULL
);

CREATE TABLE [tyroTransactions] (
    [t_amount] float NULL,
    [t_auth_code] nvarchar(255) NULL,
    [t_card_type] nvarchar(255) NULL,
    [t_date_processed] datetime NULL,
    [t_gen_trans_id] int NULL,
    [t_result] nvarchar(255) NULL,
    [t_status] nvarchar(255) NULL,
    [t_trans_ref] nvarchar(255) NULL
);

-- What the program needs to start: one row of settings (setAllSettings joins options, simplyTouch,
-- otherSettings and the eight printerNames rows), and an administrator who logs in with PIN 1234.
INSERT INTO [options] ([t_isTakeOut], [isPCEftpos], [customerDisplay], [reLogout], [PopulateCart], [alwaysPrint], [staffDiscountNote], [isTyro], [t_pass], [stockReminder], [outOfStockReminder], [printer]) VALUES (0, 0, 0, 0, 0, 0, 0, 0, '', 0, 0, 0);
INSERT INTO [simplyTouch] ([posType], [t_businessName], [t_abn], [t_address], [t_phone], [t_school]) VALUES (0, '', '', '', '', '');
INSERT INTO [otherSettings] ([t_page_1], [t_page_2], [t_page_3], [t_page_4], [t_font], [t_cash_drawer], [t_inside], [t_outside], [t_upstairs], [t_downstairs], [t_orderOrTakeaway]) VALUES ('1', '2', '3', '4', 12, 1, 'Inside', 'Outside', 'Upstairs', 'Downstairs', 0);
INSERT INTO [printerNames] ([printerID], [t_name], [isDisplay]) VALUES (1, '', 0);
INSERT INTO [printerNames] ([printerID], [t_name], [isDisplay]) VALUES (2, '', 0);
INSERT INTO [printerNames] ([printerID], [t_name], [isDisplay]) VALUES (3, '', 0);
INSERT INTO [printerNames] ([printerID], [t_name], [isDisplay]) VALUES (4, '', 0);
INSERT INTO [printerNames] ([printerID], [t_name], [isDisplay]) VALUES (5, '', 0);
INSERT INTO [printerNames] ([printerID], [t_name], [isDisplay]) VALUES (6, '', 0);
INSERT INTO [printerNames] ([printerID], [t_name], [isDisplay]) VALUES (7, '', 0);
INSERT INTO [printerNames] ([printerID], [t_name], [isDisplay]) VALUES (8, '', 0);
INSERT INTO [staff] ([t_name], [t_position], [t_pass], [t_admin], [t_default], [t_show], [t_priority], [t_date]) VALUES ('Admin', 'Manager', '1234', 1, 0, 1, 0, '2024-01-01');
-- The walk-in customers the till falls back on, 1000 (Cash Sale) and 1001 (Walk-In); customers added later start at 1002.
SET IDENTITY_INSERT [customers] ON;
INSERT INTO [customers] ([t_customerID], [t_name], [t_surname], [t_show]) VALUES (1000, 'Cash Sale', '', 1), (1001, 'Walk-In', '', 1);
SET IDENTITY_INSERT [customers] OFF;
-- The fixed slots the program only ever updates: the 50 tables of the floor map (ten a row, below the till floor's header, which ends at y 150), 50 table names, 24 homepage categories (4 pages of 6),
-- 140 homepage buttons (4 pages of 35) and 122 append buttons (2 pages of 61).
INSERT INTO [floorMap] ([tableNumber], [theX], [theY]) VALUES (1, 2, 152), (2, 63, 152), (3, 124, 152), (4, 185, 152), (5, 246, 152), (6, 307, 152), (7, 368, 152), (8, 429, 152), (9, 490, 152), (10, 551, 152), (11, 2, 202), (12, 63, 202), (13, 124, 202), (14, 185, 202), (15, 246, 202), (16, 307, 202), (17, 368, 202), (18, 429, 202), (19, 490, 202), (20, 551, 202), (21, 2, 252), (22, 63, 252), (23, 124, 252), (24, 185, 252), (25, 246, 252), (26, 307, 252), (27, 368, 252), (28, 429, 252), (29, 490, 252), (30, 551, 252), (31, 2, 302), (32, 63, 302), (33, 124, 302), (34, 185, 302), (35, 246, 302), (36, 307, 302), (37, 368, 302), (38, 429, 302), (39, 490, 302), (40, 551, 302), (41, 2, 352), (42, 63, 352), (43, 124, 352), (44, 185, 352), (45, 246, 352), (46, 307, 352), (47, 368, 352), (48, 429, 352), (49, 490, 352), (50, 551, 352);
INSERT INTO [tableRename] ([tableNumber], [tableName]) VALUES (1, '1'), (2, '2'), (3, '3'), (4, '4'), (5, '5'), (6, '6'), (7, '7'), (8, '8'), (9, '9'), (10, '10'), (11, '11'), (12, '12'), (13, '13'), (14, '14'), (15, '15'), (16, '16'), (17, '17'), (18, '18'), (19, '19'), (20, '20'), (21, '21'), (22, '22'), (23, '23'), (24, '24'), (25, '25'), (26, '26'), (27, '27'), (28, '28'), (29, '29'), (30, '30'), (31, '31'), (32, '32'), (33, '33'), (34, '34'), (35, '35'), (36, '36'), (37, '37'), (38, '38'), (39, '39'), (40, '40'), (41, '41'), (42, '42'), (43, '43'), (44, '44'), (45, '45'), (46, '46'), (47, '47'), (48, '48'), (49, '49'), (50, '50');
INSERT INTO [quickCategories] ([category], [t_show]) VALUES ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0), ('', 0);
INSERT INTO [quickProducts] ([t_show_1]) VALUES (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0), (0);
UPDATE [quickProducts] SET [productID_1] = 0, [description_1] = '', [picture_1] = '', [color_1] = 'gray', [t_show_1] = 0;
UPDATE [quickProducts] SET [productID_2] = 0, [description_2] = '', [picture_2] = '', [color_2] = 'gray', [t_show_2] = 0;
UPDATE [quickProducts] SET [productID_3] = 0, [description_3] = '', [picture_3] = '', [color_3] = 'gray', [t_show_3] = 0;
UPDATE [quickProducts] SET [productID_4] = 0, [description_4] = '', [picture_4] = '', [color_4] = 'gray', [t_show_4] = 0;
UPDATE [quickProducts] SET [productID_5] = 0, [description_5] = '', [picture_5] = '', [color_5] = 'gray', [t_show_5] = 0;
UPDATE [quickProducts] SET [productID_6] = 0, [description_6] = '', [picture_6] = '', [color_6] = 'gray', [t_show_6] = 0;
UPDATE [quickProducts] SET [productID_7] = 0, [description_7] = '', [picture_7] = '', [color_7] = 'gray', [t_show_7] = 0;
UPDATE [quickProducts] SET [productID_8] = 0, [description_8] = '', [picture_8] = '', [color_8] = 'gray', [t_show_8] = 0;
UPDATE [quickProducts] SET [productID_9] = 0, [description_9] = '', [picture_9] = '', [color_9] = 'gray', [t_show_9] = 0;
UPDATE [quickProducts] SET [productID_10] = 0, [description_10] = '', [picture_10] = '', [color_10] = 'gray', [t_show_10] = 0;
UPDATE [quickProducts] SET [productID_11] = 0, [description_11] = '', [picture_11] = '', [color_11] = 'gray', [t_show_11] = 0;
UPDATE [quickProducts] SET [productID_12] = 0, [description_12] = '', [picture_12] = '', [color_12] = 'gray', [t_show_12] = 0;
UPDATE [quickProducts] SET [productID_13] = 0, [description_13] = '', [picture_13] = '', [color_13] = 'gray', [t_show_13] = 0;
UPDATE [quickProducts] SET [productID_14] = 0, [description_14] = '', [picture_14] = '', [color_14] = 'gray', [t_show_14] = 0;
UPDATE [quickProducts] SET [productID_15] = 0, [description_15] = '', [picture_15] = '', [color_15] = 'gray', [t_show_15] = 0;
UPDATE [quickProducts] SET [productID_16] = 0, [description_16] = '', [picture_16] = '', [color_16] = 'gray', [t_show_16] = 0;
UPDATE [quickProducts] SET [productID_17] = 0, [description_17] = '', [picture_17] = '', [color_17] = 'gray', [t_show_17] = 0;
UPDATE [quickProducts] SET [productID_18] = 0, [description_18] = '', [picture_18] = '', [color_18] = 'gray', [t_show_18] = 0;
UPDATE [quickProducts] SET [productID_19] = 0, [description_19] = '', [picture_19] = '', [color_19] = 'gray', [t_show_19] = 0;
UPDATE [quickProducts] SET [productID_20] = 0, [description_20] = '', [picture_20] = '', [color_20] = 'gray', [t_show_20] = 0;
UPDATE [quickProducts] SET [productID_21] = 0, [description_21] = '', [picture_21] = '', [color_21] = 'gray', [t_show_21] = 0;
UPDATE [quickProducts] SET [productID_22] = 0, [description_22] = '', [picture_22] = '', [color_22] = 'gray', [t_show_22] = 0;
UPDATE [quickProducts] SET [productID_23] = 0, [description_23] = '', [picture_23] = '', [color_23] = 'gray', [t_show_23] = 0;
UPDATE [quickProducts] SET [productID_24] = 0, [description_24] = '', [picture_24] = '', [color_24] = 'gray', [t_show_24] = 0;
INSERT INTO [appendItems] ([t_item], [t_cost], [t_show], [t_color]) VALUES ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0), ('', 0, 0, 0);


-- tables of the customer, cache, popup, pizza, ingredient and dashboard DAOs
-- what CustomerDAOImpl keeps of a gift voucher besides its giftVouchers row (joined on t_voucherID); ID is the voucher's ID
CREATE TABLE [giftVoucherDetails] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_voucherID] nvarchar(255) NULL,
    [t_from] nvarchar(255) NULL,
    [t_phone] nvarchar(255) NULL,
    [t_expiresIn] int NULL,
    [t_deposit] nvarchar(255) NULL
);

CREATE TABLE [usuals] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_customerID] int NULL,
    [t_orderID] int NULL,
    [t_name] nvarchar(255) NULL,
    [t_date] datetime NULL
);

CREATE TABLE [customerFavorites] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [customerID] int NULL,
    [productID1] int NULL, [productDescription1] nvarchar(255) NULL, [productPrice1] float NULL,
    [productID2] int NULL, [productDescription2] nvarchar(255) NULL, [productPrice2] float NULL,
    [productID3] int NULL, [productDescription3] nvarchar(255) NULL, [productPrice3] float NULL,
    [productID4] int NULL, [productDescription4] nvarchar(255) NULL, [productPrice4] float NULL,
    [productID5] int NULL, [productDescription5] nvarchar(255) NULL, [productPrice5] float NULL,
    [productID6] int NULL, [productDescription6] nvarchar(255) NULL, [productPrice6] float NULL,
    [productID7] int NULL, [productDescription7] nvarchar(255) NULL, [productPrice7] float NULL,
    [productID8] int NULL, [productDescription8] nvarchar(255) NULL, [productPrice8] float NULL,
    [productID9] int NULL, [productDescription9] nvarchar(255) NULL, [productPrice9] float NULL
);

CREATE TABLE [loyaltyPoints] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_customerID] int NULL,
    [t_points] float NULL,
    [t_date] datetime NULL
);

CREATE TABLE [popups] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_name] nvarchar(255) NULL
);

CREATE TABLE [popupCategories] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [popupID] int NULL,
    [t_name] nvarchar(255) NULL,
    [t_loop] int NULL
);

CREATE TABLE [popupSubCategories] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [popupCatID] int NULL,
    [t_name] nvarchar(255) NULL,
    [t_extraCharge] float NULL,
    [t_productID] int NULL,
    [t_color] int NULL
);

CREATE TABLE [ingredients] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [t_name] nvarchar(255) NULL,
    [t_unit] nvarchar(50) NULL,
    [t_stock] float NULL,
    [t_cost] float NULL
);

CREATE TABLE [ingredientLinks] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [productID] int NULL,
    [ingID] int NULL,
    [t_usage] float NULL
);

CREATE TABLE [ingredientLogs] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ingID] int NULL,
    [t_orderID] int NULL,
    [t_productID] int NULL,
    [t_usage] float NULL,
    [t_date] datetime NULL
);

CREATE TABLE [itemLabour] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [productID] int NULL,
    [t_labour] float NULL
);
