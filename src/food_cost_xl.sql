-- The program's database (an SQLite file named food_cost_xl.sdf, made by the build with sqlite3).
-- stubs/SqlServerCe.vb turns foreign keys on for every connection and reads BIT as Boolean,
-- DATETIME as Date, REAL as Double. COLLATE NOCASE stands for SQL CE's case-insensitive collation.

CREATE TABLE recipe_category (
    code        TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    title       TEXT COLLATE NOCASE,
    description TEXT,
    pic         BLOB
);

CREATE TABLE ingredient_category (
    code        TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,     -- '0' = sub-recipes (seed)
    title       TEXT COLLATE NOCASE,
    pic         BLOB
);

CREATE TABLE material_category (
    code        TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    title       TEXT COLLATE NOCASE,
    description TEXT,
    pic         BLOB
);

CREATE TABLE supplier_category (
    code        TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    title       TEXT COLLATE NOCASE,
    description TEXT
);

CREATE TABLE contact_category (
    code        TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    title       TEXT COLLATE NOCASE,
    description TEXT
);

CREATE TABLE measurement_unit (
    code        TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,     -- '0' = gram, used as cost unit of sub-recipes (seed)
    title       TEXT COLLATE NOCASE,
    gr_val      REAL                                          -- grams per 1 unit
);

CREATE TABLE supplier (
    code        TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    category    TEXT COLLATE NOCASE,                          -- -> supplier_category.code (not enforced)
    title       TEXT COLLATE NOCASE,
    descr       TEXT,
    address     TEXT,
    phone       TEXT,
    email       TEXT,
    website     TEXT,
    logo        BLOB
);

CREATE TABLE recipe (
    code               TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    category           TEXT COLLATE NOCASE REFERENCES recipe_category(code),   -- FK__recipe__0000000000000103
    title              TEXT COLLATE NOCASE,
    FCCode             TEXT,
    FCCode2            TEXT,
    isSub              BIT,
    Descr              TEXT,
    crDate             DATETIME,
    Pic                BLOB,
    Preparation        TEXT,
    Portions           INTEGER,
    Profit_margin      REAL,
    PORTION_extra_cost REAL,
    PORTION_calc_cost  REAL,
    PORTION_Calories   REAL,
    PORTION_Proteins   REAL,
    PORTION_hydrades   REAL,
    PORTION_FAT        REAL,
    Video_url          TEXT,
    sell_price         REAL,
    total_grams        REAL
);

CREATE TABLE ingredient (
    code          TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,   -- = recipe.code for a sub-recipe's ingredient row
    category      TEXT COLLATE NOCASE REFERENCES ingredient_category(code),
    title         TEXT COLLATE NOCASE,
    fccode        TEXT,
    descr         TEXT,
    unit_cost     REAL,
    wastage       REAL CHECK (typeof(wastage) <> 'text'),       -- a word is refused as SQL CE refuses it; '12.5' is stored as 12.5
    cost_val_in   REAL,
    cost_in       TEXT COLLATE NOCASE,                        -- -> measurement_unit.code (not enforced)
    supplier      TEXT COLLATE NOCASE,                        -- -> supplier.code, '0' = none (not enforced)
    pic           BLOB,
    NUTR_Calories REAL,
    NUTR_Proteins REAL,
    NUTR_Hydrades REAL,
    NUTR_Fat      REAL,
    ref_recipe    TEXT COLLATE NOCASE                         -- -> recipe.code (must NOT be enforced: Form1.Button68_Click deletes recipes first)
);

CREATE TABLE material (
    code        TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    category    TEXT COLLATE NOCASE,                          -- -> material_category.code (not enforced)
    title       TEXT COLLATE NOCASE,
    descr       TEXT,
    unit_cost   REAL,
    supplier    TEXT COLLATE NOCASE,                          -- -> supplier.code (not enforced)
    pic         BLOB
);

CREATE TABLE recipe_ingredients (
    code            TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    code_recipe     TEXT COLLATE NOCASE REFERENCES recipe(code),
    code_ingredient TEXT COLLATE NOCASE REFERENCES ingredient(code),
    code_unit       TEXT COLLATE NOCASE REFERENCES measurement_unit(code),
    unit_val        REAL,
    descr           TEXT,
    list_order      INTEGER
);
CREATE INDEX ix_recipe_ingredients_recipe     ON recipe_ingredients(code_recipe);
CREATE INDEX ix_recipe_ingredients_ingredient ON recipe_ingredients(code_ingredient);

CREATE TABLE recipe_materials (
    code             TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    code_recipe      TEXT COLLATE NOCASE REFERENCES recipe(code),
    code_material    TEXT COLLATE NOCASE REFERENCES material(code),
    PORTION_quantity REAL,
    descr            TEXT,
    list_order       INTEGER
);
CREATE INDEX ix_recipe_materials_recipe   ON recipe_materials(code_recipe);
CREATE INDEX ix_recipe_materials_material ON recipe_materials(code_material);

CREATE TABLE menu (                    -- column order matters: title must be column index 2 (menu_engineering_rep_Load reads it by index)
    code        TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    descr       TEXT,
    title       TEXT COLLATE NOCASE,
    notes       TEXT,
    pic         BLOB
);

CREATE TABLE menu_segment (            -- order as in  SELECT [code],[title],[pic],[description]  (menu_engineering_rep.ListView3_SelectedIndexChanged)
    code        TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    title       TEXT COLLATE NOCASE,
    pic         BLOB,
    description TEXT
);

CREATE TABLE menu_recipes (
    code         TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    code_menu    TEXT COLLATE NOCASE REFERENCES menu(code),
    code_recipe  TEXT COLLATE NOCASE REFERENCES recipe(code),
    code_segment TEXT COLLATE NOCASE REFERENCES menu_segment(code)
);
CREATE INDEX ix_menu_recipes_menu ON menu_recipes(code_menu);

CREATE TABLE contact (
    code       TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    category   TEXT COLLATE NOCASE,    -- -> contact_category.code (not enforced; insert may pass '')
    first_name TEXT COLLATE NOCASE,
    last_name  TEXT COLLATE NOCASE,
    company    TEXT,
    phone      TEXT,
    mobile     TEXT,
    email      TEXT,
    address    TEXT,
    descr      TEXT,
    birthday   DATETIME,
    nday_day   INTEGER,
    nday_month INTEGER,
    pic        BLOB
);

CREATE TABLE notebook (                -- exactly 3 columns, this order (Form1.Button36_Click inserts without column list)
    code      TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    note_date DATETIME,
    note_text TEXT
);

CREATE TABLE article (
    code      TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    title     TEXT COLLATE NOCASE,
    descr     TEXT,
    url       TEXT,
    dateadded DATETIME
);

CREATE TABLE food_guide (
    code      TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    title     TEXT COLLATE NOCASE,
    descr     TEXT,
    source    TEXT,
    pic       BLOB,
    crdate    DATETIME
);

CREATE TABLE user_data (               -- exactly 4 columns, this order (inserts without column list)
    code            TEXT COLLATE NOCASE,
    boxcode         TEXT COLLATE NOCASE,
    fullcode        TEXT,
    activation_date DATETIME
);

CREATE TABLE ops (                     -- as created by Form1_Load (defaults dropped: inserts always give both values)
    code         TEXT NOT NULL COLLATE NOCASE,
    install_date DATETIME
);

CREATE TABLE MER_Store_Table (
    code                     TEXT NOT NULL COLLATE NOCASE PRIMARY KEY,
    mer_id                   TEXT COLLATE NOCASE,
    mer_date                 DATETIME,
    recipe                   TEXT COLLATE NOCASE,   -- -> recipe.code (not enforced)
    item_sales               REAL,
    selling_price            REAL,
    food_cost                REAL,
    contribution             REAL,
    average_contribution     REAL,
    contribution_performance REAL,
    all_sales                REAL,
    actual_sold              REAL,
    popular_sold             REAL,
    popularity_performace    REAL                   -- sic
);
CREATE INDEX ix_mer_store_mer_id ON MER_Store_Table(mer_id);

-- Rows the code relies on: sub-recipe category/unit ('0'), the fixed category codes it writes, a few units.
INSERT INTO ingredient_category (code, title) VALUES ('0', 'Υποσυνταγές');
INSERT INTO recipe_category (code, title) VALUES ('87ae578d-3436-4b87-bb9a-ee4e1ac35341', 'ι. Υποσυνταγές');
INSERT INTO measurement_unit (code, title, gr_val) VALUES ('0', 'γραμμάρια', 1);            -- gr_val 1 is required
INSERT INTO supplier_category (code, title) VALUES ('87081e39-ff7e-4bad-b308-f7bb3d0e4232', 'Γενικοί προμηθευτές');
INSERT INTO supplier (code, category, title) VALUES ('0', '87081e39-ff7e-4bad-b308-f7bb3d0e4232', '-');            -- "no supplier"
INSERT INTO supplier (code, category, title) VALUES ('717de520-1346-46a8-a7aa-0bc975395e1b', '87081e39-ff7e-4bad-b308-f7bb3d0e4232', 'Aquablu');
-- starter units (fresh codes, never reuse the 12 codes deleted in Form1_Load):
INSERT INTO measurement_unit (code, title, gr_val) VALUES ('a0e78917-eb8e-41f0-8f5c-b9ed97e72461', 'κιλά', 1000);
INSERT INTO measurement_unit (code, title, gr_val) VALUES ('6ca6dc63-68d3-46a7-a4b2-9b7cf2f87192', 'ml', 1);
INSERT INTO measurement_unit (code, title, gr_val) VALUES ('1bc4ac53-f27b-42ee-a1e1-870190fe8726', 'λίτρα', 1000);
