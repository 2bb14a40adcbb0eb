-- params:
-- The year 2018 of spMPSV20XX_Zamestnanci, with every form of work.
EXEC spMPSV20XX_Zamestnanci @rok = 2018, @pouzeZamestnanceSPracPomery = 0
