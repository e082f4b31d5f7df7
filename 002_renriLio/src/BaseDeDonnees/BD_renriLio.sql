-- Tables of program 002 only, run after 001's donnee_logiciel.sql (whose tables and rows 002 shares)
-- Sample data, plainly made for the program to run (round figures and simple formulas);
-- it is not measured data and not taken from any published product. Replace it with real data.
-- The build turns this text into the database file beside the program (BaseDeDonnees.targets).


CREATE TABLE [PerezBilodeauDore] (
  [Material] VARCHAR(255) NOT NULL,
  [Defaut] BOOLEAN NOT NULL DEFAULT 0,
  [NomLoi] VARCHAR(255),
  [b1_PC] DOUBLE,
  [c1_PC] DOUBLE,
  [b2_PC] DOUBLE,
  [b1_SS] DOUBLE,
  [c1_SS] DOUBLE,
  [b2_SS] DOUBLE,
  PRIMARY KEY ([Material])
);

CREATE TABLE [Unpaved] (
  [N°] INTEGER NOT NULL,
  [NomLoi] VARCHAR(255),
  [Categorie] VARCHAR(50),
  [CR] REAL,
  [KR1] REAL,
  [KR2] REAL,
  PRIMARY KEY ([N°])
);

-- Laws only 002 offers.
INSERT INTO [LoiEndommagement] ([N°], [NomLoi], [Categorie], [C], [KF1], [KF2], [KF3], [CR], [KR1], [KR2]) VALUES
(10, 'Homsi et al. (2012)', 'Fatigue', 0.9, 3.8, 0.6, 0, 0, 0, 0),
(11, 'Pérez-Bilodeau-Doré model', 'Ornierage', 0, 0, 0, 0, 1, 1e-09, 4.5),
(12, 'Asphalt Institute', 'ruttingAC', 0, 1, 1, 1, 1, 1e-05, 4);

INSERT INTO [PerezBilodeauDore] ([Material], [Defaut], [NomLoi], [b1_PC], [c1_PC], [b2_PC], [b1_SS], [c1_SS], [b2_SS]) VALUES
('Default', 1, 'Pérez-Bilodeau-Doré model', 5e-05, 0.3, 0.4, 5e-05, 0.3, 0.4),
('Soil', 0, 'Pérez-Bilodeau-Doré model', 8e-05, 0.3, 0.5, 8e-05, 0.3, 0.5),
('MG-20', 0, 'Pérez-Bilodeau-Doré model', 4e-05, 0.3, 0.4, 4e-05, 0.3, 0.4),
('MG-56', 0, 'Pérez-Bilodeau-Doré model', 5e-05, 0.3, 0.4, 5e-05, 0.3, 0.4),
('MG-112', 0, 'Pérez-Bilodeau-Doré model', 6e-05, 0.3, 0.4, 6e-05, 0.3, 0.4);

INSERT INTO [Unpaved] ([N°], [NomLoi], [Categorie], [CR], [KR1], [KR2]) VALUES
(1, 'Unpaved (CR-KR)', 'Unpaved', 1, 1e-07, 4);
