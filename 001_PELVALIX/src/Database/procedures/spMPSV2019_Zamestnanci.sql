-- params: @pouzeZamestnanceSPracPomery
-- The year 2019 of spMPSV20XX_Zamestnanci.
EXEC spMPSV20XX_Zamestnanci @rok = 2019, @pouzeZamestnanceSPracPomery = @pouzeZamestnanceSPracPomery
