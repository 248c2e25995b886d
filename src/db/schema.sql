-- The billing database: its tables, as Excel_Billing_Software_DB1DataSet.xsd reads them.
CREATE TABLE "Fields" ("ID" integer PRIMARY KEY, "Type" text, "Terms_ID" integer);
CREATE TABLE "Products" ("ID" integer PRIMARY KEY, "Name" text, "UnitPrice" numeric, "MRP" numeric, "Taxable" boolean, "Description" text, "Stock" text, "StockCount" integer, "StockWarnAt" integer);
CREATE TABLE "Terms" ("ID" integer PRIMARY KEY, "English" text, "Hindi" text, "Marathi" text, "Defined_Names" text, "CellAddress" text, "Gujarati" text, "Punjabi" text, "Bengali" text, "Telugu" text, "Tamil" text);
CREATE TABLE "Languages" ("ID" integer PRIMARY KEY);
CREATE TABLE "InvoiceMain" ("ID" integer PRIMARY KEY, "InvoiceNo" text, "InvoiceDate" text, "DueDate" text, "PONo" text, "CustomerCompany" text, "SalesRep" text, "GrandTotal" text, "PaymentStatus" text, "CompanyName" text, "CustomerID" text, "RefNo" text, "PrimaryLanguage" text, "SecondaryLanguage" text);
CREATE TABLE "InvoiceBody" ("ID" integer PRIMARY KEY, "Items" text, "Quantities" text, "UnitPrice" text, "Amount" text);
CREATE TABLE "SalesPersonals" ("ID" integer PRIMARY KEY, "Name" text);
CREATE TABLE "InvoiceShipment" ("ID" integer PRIMARY KEY, "ShippingCharge" text);
CREATE TABLE "InvoiceFields" ("ID" integer PRIMARY KEY, "Name" text, "Fix" text, "Rate" text, "Value" text, "Plus" text);
CREATE TABLE "Defaults" ("ID" integer PRIMARY KEY, "templateID" text, "primaryLanguageID" text, "secondaryLanguageID" text, "companyName" text, "clientName" text, "salesRep" boolean, "poNo" boolean, "refNo" boolean, "shipCost" boolean, "dueDays" boolean, "notes" text, "userBy" text, "dateChange" text, "currency" text, "profileName" text, "clientID" boolean);
CREATE TABLE "Profile" ("ID" integer PRIMARY KEY);
CREATE TABLE "Company" ("ID" text PRIMARY KEY);
CREATE TABLE "Clients" ("ID" text PRIMARY KEY);
CREATE TABLE "Currency" ("ID" integer PRIMARY KEY);
CREATE TABLE "PaymentMode" ("ID" integer PRIMARY KEY);
CREATE TABLE "InvoicePayment" ("ID" integer PRIMARY KEY);
