-- A second shop's data database on the same server (CfgEmpSede 5000 of CODE_DESARROLLO_CD points at it): only the
-- tables the articles area writes into another shop.
CREATE TABLE TipColor (
    idTipColor INT NOT NULL PRIMARY KEY,
    desTipColor NVARCHAR(50) NULL
)
GO
INSERT INTO TipColor (idTipColor, desTipColor) VALUES (1, 'Negro')
GO
