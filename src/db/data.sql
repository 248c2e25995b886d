-- Seed data: the invoice labels and custom field names in each language, and a few rows of each list.
INSERT INTO "Terms" ("ID", "Defined_Names", "English", "Hindi", "Marathi", "Gujarati") VALUES
(1, 'INVOICE_LABEL', 'Invoice', 'बीजक', 'देयक', 'ભરતિયું'),
(2, 'DATE_LABEL', 'Date', 'दिनांक', 'तारीख', 'તારીખ'),
(3, 'PO_NO_LABEL', 'PO No.', 'क्रय आदेश सं.', 'खरेदी आदेश क्र.', 'ખરીદ ઓર્ડર નં.'),
(4, 'DUE_DATE_LABEL', 'Due Date', 'देय तिथि', 'देय दिनांक', 'નિયત તારીખ'),
(5, 'REF_NO_LABEL', 'Ref No.', 'संदर्भ सं.', 'संदर्भ क्र.', 'સંદર્ભ નં.'),
(6, 'SALES_REP_LABEL', 'Sales Rep', 'विक्रय प्रतिनिधि', 'विक्री प्रतिनिधी', 'વેચાણ પ્રતિનિધિ'),
(7, 'ITEM_LABEL', 'Item', 'वस्तु', 'वस्तू', 'વસ્તુ'),
(8, 'QTY_LABEL', 'Qty', 'मात्रा', 'नग', 'જથ્થો'),
(9, 'PRICE_LABEL', 'Price', 'दर', 'दर', 'ભાવ'),
(10, 'AMOUNT_LABEL', 'Amount', 'राशि', 'रक्कम', 'રકમ'),
(11, 'SUB_TOTAL_LABEL', 'Sub Total', 'उप योग', 'उप एकूण', 'પેટા સરવાળો'),
(12, 'SHIPPING_LABEL', 'Shipping', 'ढुलाई', 'वाहतूक खर्च', 'પરિવહન ખર્ચ'),
(13, 'GRAND_TOTAL_LABEL', 'Grand Total', 'कुल योग', 'एकूण रक्कम', 'કુલ સરવાળો'),
(14, 'NOTES_LABEL', 'Notes', 'टिप्पणी', 'टीप', 'નોંધ'),
(15, 'VAT', 'VAT', 'वैट', 'व्हॅट', 'વેટ'),
(16, 'DISCOUNT', 'Discount', 'छूट', 'सूट', 'વળતર'),
(17, 'SERVICE_TAX', 'Service Tax', 'सेवा कर', 'सेवा कर', 'સેવા કર'),
(18, 'PACKING', 'Packing', 'पैकिंग', 'पॅकिंग', 'પેકિંગ');
INSERT INTO "Fields" ("ID", "Type", "Terms_ID") VALUES (1, 'VAT', 15), (2, 'Discount', 16), (3, 'Service Tax', 17), (4, 'Packing', 18);
INSERT INTO "SalesPersonals" ("ID", "Name") VALUES (1, 'Ravi Kumar'), (2, 'Anita Desai'), (3, 'Suresh Patel');
INSERT INTO "Company" ("ID") VALUES ('Shree Traders'), ('Ganesh Enterprises'), ('Patel Brothers');
INSERT INTO "Clients" ("ID") VALUES ('Mehta Stores'), ('Joshi and Sons'), ('Kaveri Textiles');
INSERT INTO "Products" ("ID", "Name", "UnitPrice", "MRP", "Taxable", "Description", "Stock", "StockCount", "StockWarnAt") VALUES
(1, 'Pen', 50, 60, true, 'Blue ink pen', 'Yes', 120, 20),
(2, 'Notebook', 100, 110, true, 'Ruled notebook, 200 pages', 'Yes', 40, 10),
(3, 'Stapler', 150, 175, false, 'Desk stapler', 'Yes', 15, 5);
