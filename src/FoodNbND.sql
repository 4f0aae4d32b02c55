-- The program's database, FoodNbND.sdf: the tables that the TableAdapters read and write, and
-- their starting rows. The build runs it through sqlite3 when FoodNbND.sdf is not beside the .exe.
-- Units are those of the forms' labels: Energy kcal; Protein, Fat, Carbohydrate, Fibre, Sugars g;
-- Folic_acid mcg_DFE; Vitamin_B12, Vitamin_D mcg; Vitamin_A mcg_RAE; the rest mg.
-- Each food's figures are for the quantity its name states, from the USDA's National Nutrient
-- Database for Standard Reference (FoodData Central, SR Legacy). The RDA row holds the US Dietary
-- Reference Intakes (RDA or AI) for women aged 19 to 30, with energy and fat for losing weight.

CREATE TABLE [Food] (
    [FoodID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Food] NVARCHAR(50) NOT NULL,
    [Energy] REAL NOT NULL,
    [Protein] REAL NOT NULL,
    [Fat] REAL NOT NULL,
    [Carbohydrate] REAL NOT NULL,
    [Fibre] REAL NOT NULL,
    [Sugars] REAL NOT NULL,
    [Calcium] REAL NOT NULL,
    [Iron] REAL NOT NULL,
    [Magnesium] REAL NOT NULL,
    [Phosphorus] REAL NOT NULL,
    [Potassium] REAL NOT NULL,
    [Sodium] REAL NOT NULL,
    [Zinc] REAL NOT NULL,
    [Vitamin_C] REAL NOT NULL,
    [Thiamin] REAL NOT NULL,
    [Riboflavin] REAL NOT NULL,
    [Niacin] REAL NOT NULL,
    [Pantothenic_acid] REAL NOT NULL,
    [Vitamin_B6] REAL NOT NULL,
    [Folic_acid] REAL NOT NULL,
    [Vitamin_B12] REAL NOT NULL,
    [Vitamin_A] REAL NOT NULL,
    [Vitamin_E] REAL NOT NULL,
    [Vitamin_D] REAL NOT NULL,
    [MinValue] REAL NOT NULL,
    [MaxValue] REAL,
    [UseThis] NCHAR(1) NOT NULL,
    [Amount] REAL NOT NULL
);

CREATE TABLE [RDA] (
    [GenderID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Gender] NVARCHAR(50) NOT NULL,
    [Energy] REAL NOT NULL,
    [Protein] REAL NOT NULL,
    [Fat] REAL NOT NULL,
    [Carbohydrate] REAL NOT NULL,
    [Fibre] REAL NOT NULL,
    [Sugars] REAL NOT NULL,
    [Calcium] REAL NOT NULL,
    [Iron] REAL NOT NULL,
    [Magnesium] REAL NOT NULL,
    [Phosphorus] REAL NOT NULL,
    [Potassium] REAL NOT NULL,
    [Sodium] REAL NOT NULL,
    [Zinc] REAL NOT NULL,
    [Vitamin_C] REAL NOT NULL,
    [Thiamin] REAL NOT NULL,
    [Riboflavin] REAL NOT NULL,
    [Niacin] REAL NOT NULL,
    [Pantothenic_acid] REAL NOT NULL,
    [Vitamin_B6] REAL NOT NULL,
    [Folic_acid] REAL NOT NULL,
    [Vitamin_B12] REAL NOT NULL,
    [Vitamin_A] REAL NOT NULL,
    [Vitamin_E] REAL NOT NULL,
    [Vitamin_D] REAL NOT NULL
);

CREATE TABLE [NutrientAmounts] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Energy] REAL,
    [Protein] REAL,
    [Fat] REAL,
    [Carbohydrate] REAL,
    [Fibre] REAL,
    [Sugars] REAL,
    [Calcium] REAL,
    [Iron] REAL,
    [Magnesium] REAL,
    [Phosphorus] REAL,
    [Potassium] REAL,
    [Sodium] REAL,
    [Zinc] REAL,
    [Vitamin_C] REAL,
    [Thiamin] REAL,
    [Riboflavin] REAL,
    [Niacin] REAL,
    [Pantothenic_acid] REAL,
    [Vitamin_B6] REAL,
    [Folic_acid] REAL,
    [Vitamin_B12] REAL,
    [Vitamin_A] REAL,
    [Vitamin_E] REAL,
    [Vitamin_D] REAL
);

INSERT INTO [RDA] ([Gender], [Energy], [Protein], [Fat], [Carbohydrate], [Fibre], [Sugars], [Calcium], [Iron], [Magnesium], [Phosphorus], [Potassium], [Sodium], [Zinc], [Vitamin_C], [Thiamin], [Riboflavin], [Niacin], [Pantothenic_acid], [Vitamin_B6], [Folic_acid], [Vitamin_B12], [Vitamin_A], [Vitamin_E], [Vitamin_D]) VALUES
    ('Woman 19-30', 1800, 46, 40, 130, 25, 0, 1000, 18, 310, 700, 2600, 1500, 8, 75, 1.1, 1.1, 14, 5, 1.3, 400, 2.4, 700, 15, 15);

INSERT INTO [NutrientAmounts] ([Energy], [Protein], [Fat], [Carbohydrate], [Fibre], [Sugars], [Calcium], [Iron], [Magnesium], [Phosphorus], [Potassium], [Sodium], [Zinc], [Vitamin_C], [Thiamin], [Riboflavin], [Niacin], [Pantothenic_acid], [Vitamin_B6], [Folic_acid], [Vitamin_B12], [Vitamin_A], [Vitamin_E], [Vitamin_D]) VALUES
    (0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);

INSERT INTO [Food] ([Food], [Energy], [Protein], [Fat], [Carbohydrate], [Fibre], [Sugars], [Calcium], [Iron], [Magnesium], [Phosphorus], [Potassium], [Sodium], [Zinc], [Vitamin_C], [Thiamin], [Riboflavin], [Niacin], [Pantothenic_acid], [Vitamin_B6], [Folic_acid], [Vitamin_B12], [Vitamin_A], [Vitamin_E], [Vitamin_D], [MinValue], [MaxValue], [UseThis], [Amount]) VALUES
    ('Oats, rolled, dry, 100 g', 379, 13.15, 6.52, 67.7, 10.1, 0.99, 52, 4.25, 138, 410, 362, 6, 3.64, 0, 0.46, 0.155, 1.125, 1.12, 0.1, 32, 0, 0, 0.42, 0, 0, 1, 'y', 0),
    ('Milk, 2% fat, with vitamins A and D, 100 g', 50, 3.3, 1.98, 4.8, 0, 5.06, 120, 0.02, 11, 92, 140, 47, 0.48, 0.2, 0.039, 0.185, 0.092, 0.356, 0.038, 5, 0.53, 55, 0.03, 1.2, 0, 5, 'y', 0),
    ('Salmon, Atlantic, farmed, cooked, 100 g', 206, 22.1, 12.35, 0, 0, 0, 15, 0.34, 30, 252, 384, 61, 0.43, 3.7, 0.34, 0.135, 8.045, 1.55, 0.647, 34, 2.8, 69, 0, 13.1, 0, 1.5, 'y', 0),
    ('Spinach, raw, 100 g', 23, 2.86, 0.39, 3.63, 2.2, 0.42, 99, 2.71, 79, 49, 558, 79, 0.53, 28.1, 0.078, 0.189, 0.724, 0.065, 0.195, 194, 0, 469, 2.03, 0, 0, 2, 'y', 0),
    ('Almonds, 100 g', 579, 21.15, 49.93, 21.55, 12.5, 4.35, 269, 3.71, 270, 481, 733, 1, 3.12, 0, 0.205, 1.138, 3.618, 0.471, 0.137, 44, 0, 0, 25.63, 0, 0, 0.5, 'y', 0),
    ('Lentils, boiled, 100 g', 116, 9.02, 0.38, 20.13, 7.9, 1.8, 19, 3.33, 36, 180, 369, 2, 1.27, 1.5, 0.169, 0.073, 1.06, 0.638, 0.178, 181, 0, 0, 0.11, 0, 0, 3, 'y', 0),
    ('Egg, whole, hard-boiled, 100 g', 155, 12.58, 10.61, 1.12, 0, 1.12, 50, 1.19, 10, 172, 126, 124, 1.05, 0, 0.066, 0.513, 0.064, 1.398, 0.121, 44, 1.11, 149, 1.03, 2.2, 0, 1.5, 'y', 0),
    ('Banana, raw, 100 g', 89, 1.09, 0.33, 22.84, 2.6, 12.23, 5, 0.26, 27, 22, 358, 1, 0.15, 8.7, 0.031, 0.073, 0.665, 0.334, 0.367, 20, 0, 3, 0.1, 0, 0, 2, 'y', 0),
    ('Orange, raw, 100 g', 47, 0.94, 0.12, 11.75, 2.4, 9.35, 40, 0.1, 10, 14, 181, 0, 0.07, 53.2, 0.087, 0.04, 0.282, 0.25, 0.06, 30, 0, 11, 0.18, 0, 1, 2, 'y', 0),
    ('Potato, baked, flesh and skin, 100 g', 93, 2.5, 0.13, 21.15, 2.2, 1.18, 15, 1.08, 28, 70, 535, 10, 0.36, 9.6, 0.064, 0.048, 1.41, 0.376, 0.311, 28, 0, 1, 0.04, 0, 0, 3, 'y', 0),
    ('Yogurt, plain, low fat, 100 g', 63, 5.25, 1.55, 7.04, 0, 7.04, 183, 0.08, 17, 144, 234, 70, 0.89, 0.8, 0.044, 0.214, 0.114, 0.591, 0.049, 11, 0.56, 14, 0.03, 0, 0, 3, 'y', 0),
    ('Broccoli, raw, 100 g', 34, 2.82, 0.37, 6.64, 2.6, 1.7, 47, 0.73, 21, 66, 316, 33, 0.41, 89.2, 0.071, 0.117, 0.639, 0.573, 0.175, 63, 0, 31, 0.78, 0, 0, 2, 'y', 0),
    ('Bread, whole-wheat, 100 g', 247, 12.95, 3.42, 41.29, 6.8, 5.57, 161, 2.47, 76, 212, 248, 450, 1.8, 0, 0.39, 0.17, 4.43, 0.55, 0.22, 42, 0, 0, 0.53, 0, 0, 3, 'y', 0),
    ('Chicken breast, roasted, meat only, 100 g', 165, 31.02, 3.57, 0, 0, 0, 15, 1.04, 29, 228, 256, 74, 1, 0, 0.07, 0.114, 13.71, 0.97, 0.6, 4, 0.34, 6, 0.27, 0.1, 0, 2, 'y', 0);
